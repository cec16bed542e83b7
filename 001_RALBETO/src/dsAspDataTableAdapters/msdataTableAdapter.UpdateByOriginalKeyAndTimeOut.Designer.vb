Option Strict Off
Option Explicit On

Namespace dsAspDataTableAdapters
    
    Partial Public Class msdataTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal h_code As Global.System.Nullable(Of Integer),  _
                    ByVal ord_no As String,  _
                    ByVal m_kbn As Global.System.Nullable(Of Short),  _
                    ByVal mani_kbn As Global.System.Nullable(Of Integer),  _
                    ByVal m_date As Global.System.Nullable(Of Date),  _
                    ByVal m_no As Global.System.Nullable(Of Decimal),  _
                    ByVal j_code As Global.System.Nullable(Of Integer),  _
                    ByVal shozoku As String,  _
                    ByVal shimei As String,  _
                    ByVal t_kbn As Global.System.Nullable(Of Short),  _
                    ByVal kind_code As Global.System.Nullable(Of Integer),  _
                    ByVal name_code As Global.System.Nullable(Of Integer),  _
                    ByVal quant As Global.System.Nullable(Of Decimal),  _
                    ByVal un_code As Global.System.Nullable(Of Integer),  _
                    ByVal fg_code As Global.System.Nullable(Of Integer),  _
                    ByVal fg_name As String,  _
                    ByVal yb_code1 As Global.System.Nullable(Of Integer),  _
                    ByVal yb_name1 As String,  _
                    ByVal co_code1 As Global.System.Nullable(Of Integer),  _
                    ByVal sh_code1 As Global.System.Nullable(Of Integer),  _
                    ByVal midd_dis As String,  _
                    ByVal last_dis As String,  _
                    ByVal last_s_code As Global.System.Nullable(Of Integer),  _
                    ByVal last_sj_code As Global.System.Nullable(Of Integer),  _
                    ByVal last_date As Global.System.Nullable(Of Date),  _
                    ByVal s_code As Global.System.Nullable(Of Integer),  _
                    ByVal s_l_no As Global.System.Nullable(Of Decimal),  _
                    ByVal s_tanto As String,  _
                    ByVal s_date As Global.System.Nullable(Of Date),  _
                    ByVal sj_code As Global.System.Nullable(Of Integer),  _
                    ByVal s2_tanto As String,  _
                    ByVal ss_date As Global.System.Nullable(Of Date),  _
                    ByVal ss_place As Global.System.Nullable(Of Integer),  _
                    ByVal ss_scode As Global.System.Nullable(Of Integer),  _
                    ByVal ss_sjcode As Global.System.Nullable(Of Integer),  _
                    ByVal ss_number As String,  _
                    ByVal ctrt_note As String,  _
                    ByVal a_date As Global.System.Nullable(Of Date),  _
                    ByVal d_date As Global.System.Nullable(Of Date),  _
                    ByVal e_date As Global.System.Nullable(Of Date),  _
                    ByVal printout As Global.System.Nullable(Of Boolean),  _
                    ByVal jizenkyogi As String,  _
                    ByVal kei_code As Global.System.Nullable(Of Integer),  _
                    ByVal kei_name As String,  _
                    ByVal notdisp As Global.System.Nullable(Of Boolean),  _
                    ByVal Style As Global.System.Nullable(Of Integer),  _
                    ByVal last_s_note As String,  _
                    ByVal ss_snote As String,  _
                    ByVal useLast_s_note As Global.System.Nullable(Of Boolean),  _
                    ByVal useSs_snote As Global.System.Nullable(Of Boolean),  _
                    ByVal note_com1 As String,  _
                    ByVal sn_code As Global.System.Nullable(Of Integer),  _
                    ByVal sn2_code As Global.System.Nullable(Of Integer),  _
                    ByVal sf_code As Global.System.Nullable(Of Integer),  _
                    ByVal hina_flag As Global.System.Nullable(Of Boolean),  _
                    ByVal u_date As Global.System.Nullable(Of Date),  _
                    ByVal u_tanto As Global.System.Nullable(Of Integer),  _
                    ByVal king_num As Global.System.Nullable(Of Integer),  _
                    ByVal king_sync As Global.System.Nullable(Of Boolean),  _
                    ByVal sync_number As Global.System.Nullable(Of Integer),  _
                    ByVal shiro_number As Global.System.Nullable(Of Integer),  _
                    ByVal ss_tanto As String,  _
                    ByVal ralbeto_id As Integer,  _
                    ByVal web_kbn As Short,  _
                    ByVal final_trader As Global.System.Nullable(Of Integer),  _
                    ByVal h_quant As Global.System.Nullable(Of Decimal),  _
                    ByVal h_un_code As Global.System.Nullable(Of Integer),  _
                    ByVal s_quant As Global.System.Nullable(Of Decimal),  _
                    ByVal s_un_code As Global.System.Nullable(Of Integer),  _
                    ByVal final_co_code As Global.System.Nullable(Of Integer),  _
                    ByVal final_sh_code As Global.System.Nullable(Of Integer),  _
                    ByVal lock_kbn As Global.System.Nullable(Of Boolean),  _
                    ByVal com_number1 As String,  _
                    ByVal com_number2 As String,  _
                    ByVal com_number3 As String,  _
                    ByVal com_bikou1 As String,  _
                    ByVal com_bikou2 As String,  _
                    ByVal com_bikou3 As String,  _
                    ByVal com_bikou4 As String,  _
                    ByVal com_bikou5 As String,  _
                    ByVal lock_date As Global.System.Nullable(Of Date),  _
                    ByVal m01mail As String,  _
                    ByVal sp_l_no As Global.System.Nullable(Of Decimal),  _
                    ByVal himo_bikou As String,  _
                    ByVal s_com_bikou As String,  _
                    ByVal dai_himo_pattern As Global.System.Nullable(Of Integer),  _
                    ByVal report As Global.System.Nullable(Of Integer),  _
                    ByVal Original_key_num As Integer,  _
                    ByVal Original_h_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ord_no As String,  _
                    ByVal Original_m_kbn As Global.System.Nullable(Of Short),  _
                    ByVal Original_mani_kbn As Global.System.Nullable(Of Integer),  _
                    ByVal Original_m_date As Global.System.Nullable(Of Date),  _
                    ByVal Original_m_no As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_j_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_shozoku As String,  _
                    ByVal Original_shimei As String,  _
                    ByVal Original_t_kbn As Global.System.Nullable(Of Short),  _
                    ByVal Original_kind_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_name_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_quant As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_un_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_fg_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_fg_name As String,  _
                    ByVal Original_yb_code1 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_yb_name1 As String,  _
                    ByVal Original_co_code1 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_sh_code1 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_midd_dis As String,  _
                    ByVal Original_last_dis As String,  _
                    ByVal Original_last_s_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_last_sj_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_last_date As Global.System.Nullable(Of Date),  _
                    ByVal Original_s_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_s_l_no As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_s_tanto As String,  _
                    ByVal Original_s_date As Global.System.Nullable(Of Date),  _
                    ByVal Original_sj_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_s2_tanto As String,  _
                    ByVal Original_ss_date As Global.System.Nullable(Of Date),  _
                    ByVal Original_ss_place As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ss_scode As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ss_sjcode As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ss_number As String,  _
                    ByVal Original_ctrt_note As String,  _
                    ByVal Original_a_date As Global.System.Nullable(Of Date),  _
                    ByVal Original_d_date As Global.System.Nullable(Of Date),  _
                    ByVal Original_e_date As Global.System.Nullable(Of Date),  _
                    ByVal Original_printout As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_jizenkyogi As String,  _
                    ByVal Original_kei_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_kei_name As String,  _
                    ByVal Original_notdisp As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Style As Global.System.Nullable(Of Integer),  _
                    ByVal Original_last_s_note As String,  _
                    ByVal Original_ss_snote As String,  _
                    ByVal Original_useLast_s_note As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_useSs_snote As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_note_com1 As String,  _
                    ByVal Original_sn_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_sn2_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_sf_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_hina_flag As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_u_date As Global.System.Nullable(Of Date),  _
                    ByVal Original_u_tanto As Global.System.Nullable(Of Integer),  _
                    ByVal Original_king_num As Global.System.Nullable(Of Integer),  _
                    ByVal Original_king_sync As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_sync_number As Global.System.Nullable(Of Integer),  _
                    ByVal Original_shiro_number As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ss_tanto As String,  _
                    ByVal Original_ralbeto_id As Integer,  _
                    ByVal Original_web_kbn As Short,  _
                    ByVal Original_final_trader As Global.System.Nullable(Of Integer),  _
                    ByVal Original_h_quant As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_h_un_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_s_quant As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_s_un_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_final_co_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_final_sh_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_lock_kbn As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_com_number1 As String,  _
                    ByVal Original_com_number2 As String,  _
                    ByVal Original_com_number3 As String,  _
                    ByVal Original_com_bikou1 As String,  _
                    ByVal Original_com_bikou2 As String,  _
                    ByVal Original_com_bikou3 As String,  _
                    ByVal Original_com_bikou4 As String,  _
                    ByVal Original_com_bikou5 As String,  _
                    ByVal Original_lock_date As Global.System.Nullable(Of Date),  _
                    ByVal Original_m01mail As String,  _
                    ByVal Original_sp_l_no As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_himo_bikou As String,  _
                    ByVal Original_s_com_bikou As String,  _
                    ByVal Original_dai_himo_pattern As Global.System.Nullable(Of Integer),  _
                    ByVal Original_report As Global.System.Nullable(Of Integer)) As Integer
            Return Me.Update(h_code, ord_no, m_kbn, mani_kbn, m_date, m_no, j_code, shozoku, shimei, t_kbn, kind_code, name_code, quant, un_code, fg_code, fg_name, yb_code1, yb_name1, co_code1, sh_code1, midd_dis, last_dis, last_s_code, last_sj_code, last_date, s_code, s_l_no, s_tanto, s_date, sj_code, s2_tanto, ss_date, ss_place, ss_scode, ss_sjcode, ss_number, ctrt_note, a_date, d_date, e_date, printout, jizenkyogi, kei_code, kei_name, notdisp, Style, last_s_note, ss_snote, useLast_s_note, useSs_snote, note_com1, sn_code, sn2_code, sf_code, hina_flag, u_date, u_tanto, king_num, king_sync, sync_number, shiro_number, ss_tanto, ralbeto_id, web_kbn, final_trader, h_quant, h_un_code, s_quant, s_un_code, final_co_code, final_sh_code, lock_kbn, com_number1, com_number2, com_number3, com_bikou1, com_bikou2, com_bikou3, com_bikou4, com_bikou5, lock_date, m01mail, sp_l_no, himo_bikou, s_com_bikou, dai_himo_pattern, report, Original_key_num, Original_h_code, Original_ord_no, Original_m_kbn, Original_mani_kbn, Original_m_date, Original_m_no, Original_j_code, Original_shozoku, Original_shimei, Original_t_kbn, Original_kind_code, Original_name_code, Original_quant, Original_un_code, Original_fg_code, Original_fg_name, Original_yb_code1, Original_yb_name1, Original_co_code1, Original_sh_code1, Original_midd_dis, Original_last_dis, Original_last_s_code, Original_last_sj_code, Original_last_date, Original_s_code, Original_s_l_no, Original_s_tanto, Original_s_date, Original_sj_code, Original_s2_tanto, Original_ss_date, Original_ss_place, Original_ss_scode, Original_ss_sjcode, Original_ss_number, Original_ctrt_note, Original_a_date, Original_d_date, Original_e_date, Original_printout, Original_jizenkyogi, Original_kei_code, Original_kei_name, Original_notdisp, Original_Style, Original_last_s_note, Original_ss_snote, Original_useLast_s_note, Original_useSs_snote, Original_note_com1, Original_sn_code, Original_sn2_code, Original_sf_code, Original_hina_flag, Original_u_date, Original_u_tanto, Original_king_num, Original_king_sync, Original_sync_number, Original_shiro_number, Original_ss_tanto, Original_ralbeto_id, Original_web_kbn, Original_final_trader, Original_h_quant, Original_h_un_code, Original_s_quant, Original_s_un_code, Original_final_co_code, Original_final_sh_code, Original_lock_kbn, Original_com_number1, Original_com_number2, Original_com_number3, Original_com_bikou1, Original_com_bikou2, Original_com_bikou3, Original_com_bikou4, Original_com_bikou5, Original_lock_date, Original_m01mail, Original_sp_l_no, Original_himo_bikou, Original_s_com_bikou, Original_dai_himo_pattern, Original_report, Original_key_num)
        End Function
        
        '*****************************************************************************
        '共通変更
        ' 新しいタイムアウトでコマンドコレクションを更新する
        '*****************************************************************************
        Public Sub SetCommandTimeOut(ByVal timeOut As Integer)
            Dim cmd As SqlClient.SqlCommand
            ' コマンドコレクション内の各コマンドに対し繰り返し
            For Each cmd In Me.CommandCollection
                ' CommandTimeout を設定する。
                cmd.CommandTimeout = timeOut
            Next
        End Sub

    End Class
    
End Namespace
