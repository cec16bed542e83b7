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
                    ByVal Original_report As Global.System.Nullable(Of Integer),  _
                    ByVal key_num As Integer) As Integer
            If (h_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(h_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (ord_no Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ord_no,String)
            End If
            If (m_kbn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(m_kbn.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (mani_kbn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(mani_kbn.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (m_date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(m_date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (m_no.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(m_no.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (j_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(j_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (shozoku Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(shozoku,String)
            End If
            If (shimei Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(shimei,String)
            End If
            If (t_kbn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(t_kbn.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (kind_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(kind_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (name_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(name_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (quant.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(quant.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (un_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(un_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (fg_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(fg_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (fg_name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(fg_name,String)
            End If
            If (yb_code1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(yb_code1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (yb_name1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(yb_name1,String)
            End If
            If (co_code1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(co_code1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (sh_code1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(sh_code1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (midd_dis Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(midd_dis,String)
            End If
            If (last_dis Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(last_dis,String)
            End If
            If (last_s_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(last_s_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (last_sj_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(last_sj_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (last_date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(last_date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (s_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(s_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (s_l_no.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(s_l_no.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (s_tanto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(s_tanto,String)
            End If
            If (s_date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(s_date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (sj_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(sj_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (s2_tanto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(s2_tanto,String)
            End If
            If (ss_date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(ss_date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (ss_place.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(ss_place.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (ss_scode.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(ss_scode.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (ss_sjcode.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(ss_sjcode.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (ss_number Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(ss_number,String)
            End If
            If (ctrt_note Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(ctrt_note,String)
            End If
            If (a_date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(a_date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (d_date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(d_date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (e_date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(e_date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (printout.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(printout.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (jizenkyogi Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(jizenkyogi,String)
            End If
            If (kei_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(kei_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (kei_name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(kei_name,String)
            End If
            If (notdisp.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(notdisp.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Style.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Style.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (last_s_note Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(last_s_note,String)
            End If
            If (ss_snote Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(ss_snote,String)
            End If
            If (useLast_s_note.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(useLast_s_note.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (useSs_snote.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(useSs_snote.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (note_com1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(note_com1,String)
            End If
            If (sn_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(sn_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (sn2_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(sn2_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (sf_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(sf_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (hina_flag.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(hina_flag.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (u_date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(u_date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (u_tanto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(u_tanto.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (king_num.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(king_num.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (king_sync.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(king_sync.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (sync_number.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(sync_number.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (shiro_number.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(shiro_number.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (ss_tanto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(ss_tanto,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(ralbeto_id,Integer)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(web_kbn,Short)
            If (final_trader.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(final_trader.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (h_quant.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(h_quant.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (h_un_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(h_un_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (s_quant.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(s_quant.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (s_un_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(s_un_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (final_co_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(final_co_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (final_sh_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(final_sh_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (lock_kbn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(lock_kbn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (com_number1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(com_number1,String)
            End If
            If (com_number2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(com_number2,String)
            End If
            If (com_number3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(com_number3,String)
            End If
            If (com_bikou1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("com_bikou1")
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(com_bikou1,String)
            End If
            If (com_bikou2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("com_bikou2")
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(com_bikou2,String)
            End If
            If (com_bikou3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("com_bikou3")
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(com_bikou3,String)
            End If
            If (com_bikou4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("com_bikou4")
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(com_bikou4,String)
            End If
            If (com_bikou5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("com_bikou5")
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(com_bikou5,String)
            End If
            If (lock_date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(lock_date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (m01mail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(m01mail,String)
            End If
            If (sp_l_no.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(sp_l_no.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (himo_bikou Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(himo_bikou,String)
            End If
            If (s_com_bikou Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(s_com_bikou,String)
            End If
            If (dai_himo_pattern.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(dai_himo_pattern.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (report.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(report.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_key_num,Integer)
            If (Original_h_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_h_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (Original_ord_no Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_ord_no,String)
            End If
            If (Original_m_kbn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_m_kbn.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (Original_mani_kbn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_mani_kbn.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (Original_m_date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_m_date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (Original_m_no.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_m_no.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (Original_j_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_j_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (Original_shozoku Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_shozoku,String)
            End If
            If (Original_shimei Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_shimei,String)
            End If
            If (Original_t_kbn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_t_kbn.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (Original_kind_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_kind_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (Original_name_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_name_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (Original_quant.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_quant.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (Original_un_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_un_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (Original_fg_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_fg_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (Original_fg_name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_fg_name,String)
            End If
            If (Original_yb_code1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_yb_code1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (Original_yb_name1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_yb_name1,String)
            End If
            If (Original_co_code1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_co_code1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (Original_sh_code1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_sh_code1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (Original_midd_dis Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_midd_dis,String)
            End If
            If (Original_last_dis Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_last_dis,String)
            End If
            If (Original_last_s_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_last_s_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (Original_last_sj_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_last_sj_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (Original_last_date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_last_date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (Original_s_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_s_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (Original_s_l_no.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_s_l_no.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (Original_s_tanto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_s_tanto,String)
            End If
            If (Original_s_date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_s_date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (Original_sj_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_sj_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (Original_s2_tanto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_s2_tanto,String)
            End If
            If (Original_ss_date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_ss_date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            End If
            If (Original_ss_place.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_ss_place.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            End If
            If (Original_ss_scode.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_ss_scode.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            If (Original_ss_sjcode.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_ss_sjcode.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            End If
            If (Original_ss_number Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_ss_number,String)
            End If
            If (Original_ctrt_note Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_ctrt_note,String)
            End If
            If (Original_a_date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_a_date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            End If
            If (Original_d_date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_d_date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (Original_e_date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_e_date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            End If
            If (Original_printout.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_printout.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            End If
            If (Original_jizenkyogi Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_jizenkyogi,String)
            End If
            If (Original_kei_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_kei_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (Original_kei_name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_kei_name,String)
            End If
            If (Original_notdisp.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_notdisp.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (Original_Style.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_Style.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (Original_last_s_note Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_last_s_note,String)
            End If
            If (Original_ss_snote Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_ss_snote,String)
            End If
            If (Original_useLast_s_note.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_useLast_s_note.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = Global.System.DBNull.Value
            End If
            If (Original_useSs_snote.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_useSs_snote.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
            End If
            If (Original_note_com1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_note_com1,String)
            End If
            If (Original_sn_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_sn_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = Global.System.DBNull.Value
            End If
            If (Original_sn2_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_sn2_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = Global.System.DBNull.Value
            End If
            If (Original_sf_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_sf_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = Global.System.DBNull.Value
            End If
            If (Original_hina_flag.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_hina_flag.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = Global.System.DBNull.Value
            End If
            If (Original_u_date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_u_date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = Global.System.DBNull.Value
            End If
            If (Original_u_tanto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_u_tanto.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = Global.System.DBNull.Value
            End If
            If (Original_king_num.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_king_num.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = Global.System.DBNull.Value
            End If
            If (Original_king_sync.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_king_sync.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
            End If
            If (Original_sync_number.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_sync_number.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = Global.System.DBNull.Value
            End If
            If (Original_shiro_number.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_shiro_number.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = Global.System.DBNull.Value
            End If
            If (Original_ss_tanto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_ss_tanto,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(212).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_ralbeto_id,Integer)
            Me.Adapter.UpdateCommand.Parameters(214).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_web_kbn,Short)
            If (Original_final_trader.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_final_trader.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = Global.System.DBNull.Value
            End If
            If (Original_h_quant.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_h_quant.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = Global.System.DBNull.Value
            End If
            If (Original_h_un_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_h_un_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = Global.System.DBNull.Value
            End If
            If (Original_s_quant.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_s_quant.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = Global.System.DBNull.Value
            End If
            If (Original_s_un_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_s_un_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = Global.System.DBNull.Value
            End If
            If (Original_final_co_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Original_final_co_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = Global.System.DBNull.Value
            End If
            If (Original_final_sh_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(Original_final_sh_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = Global.System.DBNull.Value
            End If
            If (Original_lock_kbn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(Original_lock_kbn.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = Global.System.DBNull.Value
            End If
            If (Original_com_number1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(Original_com_number1,String)
            End If
            If (Original_com_number2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(Original_com_number2,String)
            End If
            If (Original_com_number3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(Original_com_number3,String)
            End If
            If (Original_com_bikou1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_com_bikou1")
            Else
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(Original_com_bikou1,String)
            End If
            If (Original_com_bikou2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_com_bikou2")
            Else
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(Original_com_bikou2,String)
            End If
            If (Original_com_bikou3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_com_bikou3")
            Else
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(Original_com_bikou3,String)
            End If
            If (Original_com_bikou4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_com_bikou4")
            Else
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(Original_com_bikou4,String)
            End If
            If (Original_com_bikou5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_com_bikou5")
            Else
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(Original_com_bikou5,String)
            End If
            If (Original_lock_date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(Original_lock_date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(249).Value = Global.System.DBNull.Value
            End If
            If (Original_m01mail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(251).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(Original_m01mail,String)
            End If
            If (Original_sp_l_no.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(Original_sp_l_no.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(253).Value = Global.System.DBNull.Value
            End If
            If (Original_himo_bikou Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(255).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(Original_himo_bikou,String)
            End If
            If (Original_s_com_bikou Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(257).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(Original_s_com_bikou,String)
            End If
            If (Original_dai_himo_pattern.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(Original_dai_himo_pattern.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(259).Value = Global.System.DBNull.Value
            End If
            If (Original_report.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(Original_report.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(261).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(262).Value = CType(key_num,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
