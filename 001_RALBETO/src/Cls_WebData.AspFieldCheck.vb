' Decides whether a column name is accepted for a given table number by checking it against a
' fixed whitelist held in a two-level Select Case. The outer Select picks the list by the integer
' table number, and the inner Select compares the lower-cased name with that table's names. A
' match runs an empty Case body, so the result stays True, while a name that is not listed, or a
' table number with no branch, sets it False. The function keeps no state and makes no database
' call, so calls may come in any order and the same arguments always give the same answer.
Imports System.Data.SqlClient

Partial Public Class Cls_WebData

    '****************************************************************************************
    '*　処理概要　　　データテーブルのフィールド存在チェック
    '*　説明　　　　　指定されたテーブルの指定されたフィールド名がデータテーブルに存在するかチェックする。
    '*　　　　　　　　
    '*　作　成　日　　2011/04/26
    '****************************************************************************************
    Private Function AspFieldCheck_(ByVal iTb As Integer, ByVal sFn As String) As Boolean
        ' The result starts as True and only the Case Else branches set it to False, so any name
        ' that reaches a listed Case is accepted with no assignment. A new Case line added with no
        ' statements under it therefore accepts its names.
        Dim bRtn As Boolean = True

        ' Table numbers are matched by value, so the order of the branches does not matter; 37
        ' sits between 24 and 25 and still matches. The numbers 36, zero, negatives and anything
        ' above 37 reach the outer Case Else.
        Select Case iTb

            'D01_DATA
            Case 1
                ' ToLower runs before the comparison, so callers may pass any casing: "H_CODE" and
                ' "h_code" both match here. It is called on sFn only inside a known table's
                ' branch, so a Nothing name throws NullReferenceException for tables 1–35 and 37,
                ' but returns False for an unknown table number.
                Select Case sFn.ToLower
                    ' Splitting one table's names over several Case lines is only layout. VB uses
                    ' the first matching line, and every line is empty, so the outcome is the same
                    ' whichever line matches.
                    Case "h_code", "kana", "name", "y_no", "adr1", "adr2", "tel", "fax"
                    Case "m02_no", "ord_no", "ctrt_no", "usename_code1", "usename_code2", "usename_code3", "daihyou", "gcode"
                    Case "tanto", "yakushoku", "sekininsha", "area_code", "r_kbn", "mani_kbn", "jisha_kbn", "emani_code"
                    Case "dcnv_code", "hyouji_kbn", "dm_prn", "money", "money1", "money2", "money3"
                    Case "spare1", "spare2", "spare3", "sync_type", "sync_code", "sync_number", "shiro_number"
                    Case "learn_cnt", "u_date", "u_tanto", "password", "ralbeto_id", "edi_no", "edi_pass", "edi_flg", "edi_mail", "web_kbn"
                    Case "edi_topenpass", "edi_sopenpass", "dairi",
                            "tyoku"  '20170405 MLTNGSMSNふぁいるが現場コン用でないため追加
                    ' Any name not listed above, including an empty string, lands here. For
                    ' example, AspFieldCheck_(1, "j_code") returns False because j_code appears
                    ' only in other tables' lists.
                    Case Else
                        bRtn = False
                End Select

            'D02_SEIKYU
            Case 2
                ' Tables 2 and 8 are the only lists that accept name_web, adr1_web and adr2_web.
                Select Case sFn.ToLower
                    Case "h_code", "j_code", "kana", "name", "y_no", "adr1", "adr2", "tel", "fax"
                    Case "shozoku", "shimei", "usename_code1", "usename_code2", "usename_code3", "ctrt_kind", "ctrt_no", "kctrt_date", "hctrt_date"
                    Case "gcode", "tanto", "yakushoku", "sekininsha", "area_code", "r_kbn", "hyouji_kbn", "dm_prn", "s_itaku", "e_itaku"
                    Case "learn_cnt", "u_date", "u_tanto", "ralbeto_id", "edi_no", "edi_pass", "edi_flg", "edi_mail", "web_kbn"
                    Case "edi_topenpass", "edi_sopenpass", "name_web", "adr1_web", "adr2_web"
                    Case Else
                        bRtn = False
                End Select

            'D03_SYUKKA
            Case 3
                ' Tables 1 and 2 accept edi_topenpass and edi_sopenpass, while this list has the
                ' single edi_openpass, as do tables 6 and 8.
                Select Case sFn.ToLower

                    Case "t_code", "kana", "name", "y_no", "adr1", "adr2", "tel", "fax", "m04_no", "syaryou"
                    Case "usename_code1", "usename_code2", "usename_code3", "daihyousha", "area_code", "r_kbn", "jisha_kbn"
                    Case "emani_code", "dcnv_code", "hyouji_kbn", "dm_prn", "money", "money1", "money2", "money3", "spare1", "spare2", "spare3"
                    Case "sync_type", "sync_code", "sync_number", "shiro_number"
                    Case "learn_cnt", "u_date", "u_tanto", "ralbeto_id", "edi_no", "edi_pass", "edi_openpass", "edi_flg", "edi_mail", "web_kbn"
                    ' jisha_hannyu is accepted here, while table 6 accepts jisha_hannyuno.
                    ' Matching is exact after lower-casing, so neither name passes for the other
                    ' table.
                    Case "jisha_hannyu"
                    Case Else
                        bRtn = False
                End Select

            'D04_LICENSE
            Case 4
                ' This short list rejects general columns: AspFieldCheck_(4, "Name") lower-cases
                ' to "name", matches neither Case line and returns False.
                Select Case sFn.ToLower
                    Case "t_code", "l_no", "get_date", "lmt_date", "syurui"
                    Case "area_code", "l_kbn", "learn_cnt", "u_date", "u_tanto", "ralbeto_id", "web_kbn"
                    Case Else
                        bRtn = False
                End Select

            'D05_KEY
            Case 5
                ' Unlike table 10, this list has no ralbeto_id, so AspFieldCheck_(5, "ralbeto_id")
                ' returns False even though most tables accept it.
                Select Case sFn.ToLower

                    '20170509 Eマニ対応39文字目以降のサイトは全てKEYで合せて3行使用、従来のKEY利用も同列のKEY設定からの利用となる。
                    Case "key_num", "t_code", "l_no", "kind_code", "name_code", "learn_cnt", "u_date", "u_tanto", "web_kbn"

                    Case Else
                        bRtn = False
                End Select

            ' Table 6 is keyed by t_code together with j_code and also accepts edi_j_code. It
            ' shares the money and spare columns with tables 1, 3, 7 and 8.
            Case 6
                Select Case sFn.ToLower
                    Case "t_code", "j_code", "kana", "name", "y_no", "adr1", "adr2", "tel", "fax", "area_code", "emani_code"
                    Case "usename_code1", "usename_code2", "usename_code3", "hyouji_kbn", "dm_prn", "money", "money1", "money2", "money3"
                    Case "spare1", "spare2", "spare3", "learn_cnt", "u_date", "u_tanto", "ralbeto_id", "edi_no", "edi_pass"
                    Case "edi_openpass", "edi_flg", "edi_mail", "web_kbn", "ｊ_code", "edi_j_code", "jisha_hannyuno"
                    Case Else
                        bRtn = False
                End Select

            ' Table 7 accepts the sync_type, sync_code, sync_number and shiro_number group that
            ' tables 1 and 3 also accept. It also accepts password, which among tables 1–10 only
            ' table 1 shares.
            Case 7
                Select Case sFn.ToLower
                    Case "s_code", "kana", "name", "y_no", "adr1", "adr2", "tel", "fax", "m06_no"
                    Case "usename_code1", "usename_code2", "usename_code3", "daihyousha", "area_code", "jisha_kbn"
                    Case "emani_code", "dcnv_code", "hyouji_kbn", "dm_prn", "money", "money1", "money2", "money3", "spare1", "spare2", "spare3"
                    Case "sync_type", "sync_code", "sync_number", "shiro_number"
                    Case "learn_cnt", "u_date", "u_tanto", "password", "ralbeto_id", "edi_flg", "edi_mail", "web_kbn"
                    Case Else
                        bRtn = False
                End Select

            'D06_KEIYAKU
            Case 8
                ' co_code1 and sh_code1 are accepted here and in table 24. syori_noryoku and
                ' jisha_shobun pass only for this table.
                Select Case sFn.ToLower
                    Case "s_code", "j_code", "kana", "name", "y_no", "adr1", "adr2", "tel", "fax", "co_code1", "sh_code1", "area_code", "emani_code"
                    Case "usename_code1", "usename_code2", "usename_code3", "hyouji_kbn", "dm_prn", "money", "money1", "money2", "money3"
                    Case "spare1", "spare2", "spare3", "learn_cnt", "u_date", "u_tanto", "syori_noryoku", "ralbeto_id", "edi_no", "edi_pass"
                    Case "edi_openpass", "edi_flg", "edi_mail", "web_kbn", "jisha_shobun"
                    Case "name_web", "adr1_web", "adr2_web"
                    Case Else
                        bRtn = False
                End Select

            'D07_JYOSYA
            Case 9
                ' Mirrors table 4's list (l_no, get_date, lmt_date, syurui, l_kbn) but keys on
                ' s_code and j_code instead of t_code.
                Select Case sFn.ToLower
                    Case "s_code", "j_code", "l_no", "get_date", "lmt_date", "syurui", "area_code"
                    Case "l_kbn", "learn_cnt", "u_date", "u_tanto", "ralbeto_id", "web_kbn"
                    Case Else
                        bRtn = False
                End Select

            'D08_JYOSYA_KEY
            Case 10
                ' Besides key_num, this list accepts co_code and sh_code without the "1" suffix
                ' that tables 8 and 24 use. A call with "co_code1" therefore fails here.
                Select Case sFn.ToLower

                    '20170509 Eマニ対応39文字目以降のサイトは全てKEYで合せて3行使用、従来のKEY利用も同列のKEY設定からの利用となる。
                    Case "key_num", "s_code", "j_code", "l_no", "co_code", "sh_code", "kind_code", "name_code", "learn_cnt", "u_date", "u_tanto", "ralbeto_id", "web_kbn"

                    Case Else
                        bRtn = False
                End Select

            ' Tables 11 and 12 both accept kind_code and mkind_code. m_kbn passes only here and in
            ' table 24, and plain kbn only in tables 12 and 18.
            Case 11
                Select Case sFn.ToLower
                    Case "m_kbn", "mkind_code", "kind_code", "name", "learn_cnt", "u_date", "u_tanto", "ralbeto_id", "web_kbn"
                    Case Else
                        bRtn = False
                End Select

            ' name_tekiyo and edi_kind are accepted only by this table.
            Case 12
                Select Case sFn.ToLower
                    ' Each table keeps its own copy of the common columns (learn_cnt, u_date,
                    ' u_tanto, ralbeto_id, web_kbn). A new common column must be added to every list
                    ' where it should pass.
                    Case "kind_code", "mkind_code", "kbn", "name", "name_tekiyo", "learn_cnt", "u_date", "u_tanto", "ralbeto_id", "edi_kind", "web_kbn"
                    Case Else
                        bRtn = False
                End Select

            ' edi_name passes only here. Tables 14, 15, 17, 19 and 22 each have their own edi_
            ' column (edi_fg, edi_un, edi_sh, edi_yb, edi_k), and each passes only for its own
            ' table.
            Case 13
                Select Case sFn.ToLower
                    Case "kind_code", "name_code", "name", "learn_cnt", "u_date", "u_tanto", "ralbeto_id", "web_kbn", "edi_name"
                    Case Else
                        bRtn = False
                End Select

            ' fg_code and fg_name are also accepted by table 24.
            Case 14
                Select Case sFn.ToLower
                    Case "fg_code", "fg_name", "learn_cnt", "u_date", "u_tanto", "ralbeto_id", "edi_fg", "web_kbn"
                    Case Else
                        bRtn = False
                End Select

            'D09_UNPAN
            Case 15
                ' disp_flag passes only for this table. row_num is also accepted by tables 25 and
                ' 32.
                Select Case sFn.ToLower
                    Case "un_code", "un_name", "row_num", "disp_flag", "learn_cnt", "u_date", "u_tanto"
                    Case "ralbeto_id", "edi_un", "web_kbn"
                    Case Else
                        bRtn = False
                End Select

            'D10_JYUTYU_COM
            Case 16
                ' co_code passes here and in tables 10, 17 and 25. co_name passes only here.
                Select Case sFn.ToLower
                    Case "co_code", "co_name", "learn_cnt", "u_date", "u_tanto", "ralbeto_id", "web_kbn"
                    Case Else
                        bRtn = False
                End Select

            'D11_JYUTYU_SHA
            Case 17
                ' sh_code is accepted together with co_code, as in table 10.
                Select Case sFn.ToLower
                    Case "co_code", "sh_code", "sh_name", "learn_cnt", "u_date", "u_tanto", "ralbeto_id", "edi_sh", "web_kbn"
                    Case Else
                        bRtn = False
                End Select

            'D12_JYUTYU_ARWA
            Case 18
                ' un_code is accepted here as well as in tables 15, 24 and 25. warea_code and the
                ' bos_ columns pass only for this table.
                Select Case sFn.ToLower
                    Case "area_code", "arwa_name", "area_syozainame", "bos_yaku", "bos_name", "kbn", "un_code"
                    Case "warea_code", "learn_cnt", "u_date", "u_tanto", "ralbeto_id", "web_kbn"
                    Case Else
                        bRtn = False
                End Select

            'D13_JYUTYU_YB
            Case 19
                ' yb_code passes here, but table 24 lists yb_code1 and yb_name1, so
                ' AspFieldCheck_(24, "yb_code") returns False.
                Select Case sFn.ToLower
                    Case "yb_code", "yb_name", "learn_cnt", "u_date", "u_tanto", "ralbeto_id", "edi_yb", "web_kbn"
                    Case Else
                        bRtn = False
                End Select

            'D14_JYUTYU_KEI
            Case 20
                ' kei_code and kei_name are also accepted by table 24.
                Select Case sFn.ToLower
                    Case "kei_code", "kei_name", "learn_cnt", "u_date", "u_tanto", "ralbeto_id", "web_kbn"
                    Case Else
                        bRtn = False
                End Select

            'D15_HUNENO
            Case 21
                ' p_code passes here and in table 23. c_code, s_class and the car_ columns pass
                ' only for this table.
                Select Case sFn.ToLower
                    Case "auto_num", "car_number", "car_place", "car_kana", "car_class", "number_text", "car_kind", "p_code", "c_code"
                    Case "e_weight", "car_kbn", "warning_flag", "learn_cnt", "u_date", "u_tanto", "ralbeto_id", "web_kbn", "s_class"
                    Case Else
                        bRtn = False
                End Select

            'D16_KANREN
            Case 22
                ' The blank line has no effect; the single Case line below is the whole list.
                Select Case sFn.ToLower

                    Case "k_code", "k_name", "edi_k", "learn_cnt", "u_date", "u_tanto", "ralbeto_id", "web_kbn"
                    Case Else
                        bRtn = False
                End Select

            'D17_PRODUCT
            Case 23
                ' tanto_e_mail is also accepted by tables 34 and 35.
                Select Case sFn.ToLower
                    Case "p_code", "p_name", "tanto_e_mail", "learn_cnt", "u_date", "u_tanto", "ralbeto_id", "web_kbn"
                    Case Else
                        bRtn = False
                End Select

            '10_DATA
            Case 24
                ' This is the longest list. Unlike most master tables above it, it has no
                ' learn_cnt, so AspFieldCheck_(24, "learn_cnt") returns False. The extra Case
                ' lines below only group names and behave as one list.
                Select Case sFn.ToLower
                    Case "key_num", "h_code", "ord_no", "m_kbn", "mani_kbn", "m_date", "m_no"
                    Case "j_code", "shozoku", "shimei", "t_kbn", "kind_code", "name_code", "quant"
                    Case "un_code", "fg_code", "fg_name", "yb_code1", "yb_name1", "co_code1", "sh_code1"
                    Case "midd_dis", "last_dis", "last_s_code", "last_sj_code", "last_date", "s_code", "s_l_no"
                    Case "s_tanto", "s_date", "sj_code", "s2_tanto", "ss_date", "ss_place", "ss_scode", "ss_sjcode"
                    Case "ss_number", "ctrt_note", "a_date", "c2_date", "c2_kbn", "d_date", "e_date"
                    Case "printout", "jizenkyogi", "kei_code", "kei_name", "notdisp", "style"
                    Case "last_s_note", "ss_snote", "uselast_s_note", "usess_snote", "note_com1"
                    Case "sn_code", "sn2_code", "sf_code", "hina_flag", "u_date", "u_tanto", "king_num", "king_sync"
                    Case "sync_number", "shiro_number", "ss_tanto", "ralbeto_id", "web_kbn", "dairi"

                        '2023/02/02 #4052 分割配車確定対応
                    Case "final_kbn", "final_trader", "h_quant", "h_un_code", "s_quant", "s_un_code", "final_co_code", "final_sh_code"

                        '2023/02/02 #3951 廃棄物区分別で廃要マニを運賃設定をする
                    Case "lock_kbn"

                        '2023/02/02 #3988 消費税入力機能対応
                    Case "com_number1", "com_number2", "com_number3", "com_bikou1", "com_bikou2", "com_bikou3", "com_bikou4", "com_bikou5"
                    ' lock_date and lock_kbn are also accepted by table 37.
                    Case "lock_date"

                    ' m01mail is accepted only by this table.
                    Case "m01mail"

                        '2025/07    #4502 配車入力で電子マニフェストの登録を可能にしてほしい
                    Case "s_com_bikou"

                        '2025/11    #4532 コンテナコード対応
                    Case "t1_code", "t2_code", "t3_code", "t4_code", "t5_code"

                    ' Names that pass for other tables still fail here unless they are listed
                    ' above. For example, "name" is not in this list and returns False.
                    Case Else
                        bRtn = False
                End Select

            '40_USELAST
            Case 37
                ' This list has none of learn_cnt, ralbeto_id or web_kbn, so the columns most
                ' tables accept are rejected here. It shares m_no, style, lock_kbn, lock_date and
                ' dairi with table 24.
                Select Case sFn.ToLower
                    Case "key_num", "kukan", "t_code", "t_l_no", "t_l_noto", "tn_code", "tp_code", "t_tanto"
                    Case "t_date", "t_yuka", "t_yuka_un_code", "tj_code", "b_date", "t_sha_code", "t_sharyou", "t_shasyu"
                    Case "t_t_kbn", "t_yuka_kbn", "tp_l_no", "t_quant", "t_un_code", "t_com_bikou"
                    Case "u_date", "u_tanto", "m_no", "style", "lock_kbn", "lock_date", "dairi"
                    Case Else
                        bRtn = False
                End Select

            ' The plural names kind_codes, sh_codes and co_codes are separate entries from their
            ' singular forms, and both forms pass. The m10_ columns pass only for this table.
            Case 25
                Select Case sFn.ToLower
                    Case "auto_num", "key_num", "row_num", "kind_code", "m10_m_kbn", "m10_mkind_code", "quant", "un_code"
                    Case "sh_code", "co_code", "yk_kbn", "s_code", "sj_code", "kind_codes", "sh_codes", "co_codes", "ss_value"
                    Case "u_date", "u_tanto", "ralbeto_id", "web_kbn"
                    Case Else
                        bRtn = False
                End Select

            'D70_VKAMSN
            Case 26
                ' cnst is also accepted by table 28. h_codes is listed in addition to h_code, and
                ' t2_code/t3_code appear here and in table 24.
                Select Case sFn.ToLower
                    Case "cnst", "name", "y_no", "adr1", "adr2", "tel", "fax", "uk_kbn", "ji_shimebi"
                    Case "in_s_date", "in_e_date", "in_ss_date", "in_es_date", "in_sk_date", "seikyu_name"
                    Case "u_date", "u_tanto", "ralbeto_id", "password", "mail", "web_kbn", "t_code", "s_code"
                    Case "h_code", "h_codes", "t2_code", "t3_code", "s2_code", "s3_code"
                    Case Else
                        bRtn = False
                End Select
            ' b_code is also accepted by table 28.
            Case 27
                Select Case sFn.ToLower
                    Case "b_code", "name", "learn_cnt", "u_date", "u_tanto", "ralbeto_id", "web_kbn"
                    Case Else
                        bRtn = False
                End Select

            'KK01_KYOTEN
            Case 28
                ' authority, pcname and ys_m pass only for this table. The four separate Case
                ' lines before the common columns behave as one list.
                Select Case sFn.ToLower
                    Case "t_code", "name", "b_code"
                    Case "ys_m"
                    Case "pcname", "password"
                    Case "cnst"
                        'イースマニ対応 20121121
                    Case "learn_cnt", "u_date", "u_tanto", "authority", "ralbeto_id", "web_kbn"
                    Case Else
                        bRtn = False
                End Select

            'KK02_INFO
            Case 29
                ' There is no learn_cnt in this list, so that common column is rejected here.
                Select Case sFn.ToLower
                    Case "auto_num", "info_date", "information", "web_adr", "ralbeto_id", "web_kbn"
                    Case "memo", "u_date", "u_tanto"
                    Case Else
                        bRtn = False
                End Select

            'D24_TANTOU
            Case 30
                ' The whole list is on one Case line, and learn_cnt is not among it.
                Select Case sFn.ToLower
                    Case "auto_num", "kana", "name", "y_no", "adr1", "adr2", "tel", "fax", "mail", "memo", "ralbeto_id", "password", "web_kbn", "u_date", "u_tanto"
                    Case Else
                        bRtn = False
                End Select

            'D21_EMAIN
            Case 31
                ' Apart from file_name and the common columns, every accepted name carries the ky_
                ' prefix.
                Select Case sFn.ToLower
                    Case "ky_id", "ky_keiyaku_state", "ky_kari_date", "ky_keiyaku_date", "ky_kbn"
                    Case "ky_h_code", "ky_h_name", "ky_period_begin", "ky_period_end", "ky_yousiki"
                    Case "file_name", "ralbeto_id", "web_kbn", "u_date", "u_tanto"
                    Case "ky_hj_code", "ky_hj_name", "ky_t_code", "ky_t_name", "ky_s_code", "ky_s_name", "ky_tj_code", "ky_tj_name"
                    Case Else
                        bRtn = False
                End Select

            'D20_TIKU
            Case 32
                ' Only the suffixed key_num_s, key_num_t and key_num_k pass, so plain "key_num"
                ' returns False for this table.
                Select Case sFn.ToLower
                    Case "auto_num", "key_num_s", "key_num_t", "key_num_k", "row_num", "memo", "u_date", "u_tanto", "ralbeto_id", "web_kbn"
                    Case Else
                        bRtn = False
                End Select

            'D25_YOYAKU
            Case 33
                ' This list accepts ralbeto_id and u_date but neither u_tanto nor web_kbn, so
                ' AspFieldCheck_(33, "web_kbn") returns False.
                Select Case sFn.ToLower
                    Case "key_num", "yoyaku_id", "jwnet_kbn", "jwnet_code", "hts_code", "jwnet_complet", "jwnet_mno"
                    Case "yoyaku_kbn", "reserv_date", "kukan", "jwnet_date", "notice", "auto_num", "jwnet_compkbn"
                    Case "ralbeto_id", "u_date"
                    Case Else
                        bRtn = False
                End Select

            ' Table 34 keys on h_code with shozoku and shimei. Table 35 keys on s_code with
            ' s_tanto, and both accept disp.
            Case 34
                Select Case sFn.ToLower
                    Case "key_num", "h_code", "shozoku", "shimei", "disp", "u_date", "u_tanto", "tanto_e_mail", "ralbeto_id", "web_kbn"
                    Case Else
                        bRtn = False
                End Select

            ' This list matches table 34's except that s_code and s_tanto take the place of
            ' h_code, shozoku and shimei.
            Case 35
                Select Case sFn.ToLower
                    Case "key_num", "s_code", "s_tanto", "disp", "u_date", "u_tanto", "tanto_e_mail", "ralbeto_id", "web_kbn"
                    Case Else
                        bRtn = False
                End Select

            ' Unknown table numbers are rejected without looking at sFn, which is why a Nothing
            ' name does not throw on this path.
            Case Else
                bRtn = False
        End Select

        ' There is a single return point, so the value returned is whatever the branch above left
        ' in bRtn.
        Return bRtn

    End Function


End Class
