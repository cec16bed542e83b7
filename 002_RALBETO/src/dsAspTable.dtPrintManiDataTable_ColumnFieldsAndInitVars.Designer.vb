Partial Public Class dsAspTable
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtPrintManiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnkey_num As Global.System.Data.DataColumn
        
        Private columnh_code As Global.System.Data.DataColumn
        
        Private columnord_no As Global.System.Data.DataColumn
        
        Private columnm_kbn As Global.System.Data.DataColumn
        
        Private columnmani_kbn As Global.System.Data.DataColumn
        
        Private columnm_date As Global.System.Data.DataColumn
        
        Private columnm_no As Global.System.Data.DataColumn
        
        Private columnj_code As Global.System.Data.DataColumn
        
        Private columnshozoku As Global.System.Data.DataColumn
        
        Private columnshimei As Global.System.Data.DataColumn
        
        Private columnt_kbn As Global.System.Data.DataColumn
        
        Private columnkind_code As Global.System.Data.DataColumn
        
        Private columnname_code As Global.System.Data.DataColumn
        
        Private columnquant As Global.System.Data.DataColumn
        
        Private columnun_code As Global.System.Data.DataColumn
        
        Private columnfg_code As Global.System.Data.DataColumn
        
        Private columnfg_name As Global.System.Data.DataColumn
        
        Private columnyb_code1 As Global.System.Data.DataColumn
        
        Private columnyb_name1 As Global.System.Data.DataColumn
        
        Private columnco_code1 As Global.System.Data.DataColumn
        
        Private columnsh_code1 As Global.System.Data.DataColumn
        
        Private columnmidd_dis As Global.System.Data.DataColumn
        
        Private columnlast_dis As Global.System.Data.DataColumn
        
        Private columnlast_s_code As Global.System.Data.DataColumn
        
        Private columnlast_sj_code As Global.System.Data.DataColumn
        
        Private columnlast_date As Global.System.Data.DataColumn
        
        Private columnt_code As Global.System.Data.DataColumn
        
        Private columnt_l_no As Global.System.Data.DataColumn
        
        Private columnt_l_noto As Global.System.Data.DataColumn
        
        Private columntn_code As Global.System.Data.DataColumn
        
        Private columntp_code As Global.System.Data.DataColumn
        
        Private columnt_tanto As Global.System.Data.DataColumn
        
        Private columnt_date As Global.System.Data.DataColumn
        
        Private columnt_yuka As Global.System.Data.DataColumn
        
        Private columnt_tuka_un_code As Global.System.Data.DataColumn
        
        Private columntj_code As Global.System.Data.DataColumn
        
        Private columns_code As Global.System.Data.DataColumn
        
        Private columns_l_no As Global.System.Data.DataColumn
        
        Private columns_tanto As Global.System.Data.DataColumn
        
        Private columns_date As Global.System.Data.DataColumn
        
        Private columnsj_code As Global.System.Data.DataColumn
        
        Private columns2_tanto As Global.System.Data.DataColumn
        
        Private columnss_date As Global.System.Data.DataColumn
        
        Private columnss_poace As Global.System.Data.DataColumn
        
        Private columnss_scode As Global.System.Data.DataColumn
        
        Private columnss_sjcode As Global.System.Data.DataColumn
        
        Private columnss_number As Global.System.Data.DataColumn
        
        Private columnctrl_note As Global.System.Data.DataColumn
        
        Private columnt2_code As Global.System.Data.DataColumn
        
        Private columnt2_l_no As Global.System.Data.DataColumn
        
        Private columnt2_l_noto As Global.System.Data.DataColumn
        
        Private columntn2_code As Global.System.Data.DataColumn
        
        Private columntp2_code As Global.System.Data.DataColumn
        
        Private columnt2_tanto As Global.System.Data.DataColumn
        
        Private columnt2_date As Global.System.Data.DataColumn
        
        Private columnt2_yuka As Global.System.Data.DataColumn
        
        Private columnt2_tuka_un_code As Global.System.Data.DataColumn
        
        Private columnt2j_code As Global.System.Data.DataColumn
        
        Private columnt3_code As Global.System.Data.DataColumn
        
        Private columnt3_l_no As Global.System.Data.DataColumn
        
        Private columnt3_l_noto As Global.System.Data.DataColumn
        
        Private columntn3_code As Global.System.Data.DataColumn
        
        Private columntp3_code As Global.System.Data.DataColumn
        
        Private columnt3_tanto As Global.System.Data.DataColumn
        
        Private columnt3_date As Global.System.Data.DataColumn
        
        Private columnt3_yuka As Global.System.Data.DataColumn
        
        Private columnt3_tuka_un_code As Global.System.Data.DataColumn
        
        Private columnt3j_code As Global.System.Data.DataColumn
        
        Private columna_date As Global.System.Data.DataColumn
        
        Private columnb2_date As Global.System.Data.DataColumn
        
        Private columnb4_date As Global.System.Data.DataColumn
        
        Private columnb6_date As Global.System.Data.DataColumn
        
        Private columnc2_date As Global.System.Data.DataColumn
        
        Private columnc2_kbn As Global.System.Data.DataColumn
        
        Private columnd_date As Global.System.Data.DataColumn
        
        Private columne_date As Global.System.Data.DataColumn
        
        Private columnprintout As Global.System.Data.DataColumn
        
        Private columnt_dispclass As Global.System.Data.DataColumn
        
        Private columns_dispclass As Global.System.Data.DataColumn
        
        Private columnjizenkyogi As Global.System.Data.DataColumn
        
        Private columnkei_code As Global.System.Data.DataColumn
        
        Private columnkei_name As Global.System.Data.DataColumn
        
        Private columnt_t2_kbn As Global.System.Data.DataColumn
        
        Private columnt_sha_code As Global.System.Data.DataColumn
        
        Private columnt_sharyou As Global.System.Data.DataColumn
        
        Private columnt_shasyu As Global.System.Data.DataColumn
        
        Private columnt2_t3_kbn As Global.System.Data.DataColumn
        
        Private columnt2_sha_code As Global.System.Data.DataColumn
        
        Private columnt2_sharyou As Global.System.Data.DataColumn
        
        Private columnt2_shasyu As Global.System.Data.DataColumn
        
        Private columnt_yuka_kbn As Global.System.Data.DataColumn
        
        Private columnt3_sha_code As Global.System.Data.DataColumn
        
        Private columnt3_sharyou As Global.System.Data.DataColumn
        
        Private columnt3_shasyu As Global.System.Data.DataColumn
        
        Private columnsyum1 As Global.System.Data.DataColumn
        
        Private columnsyum2 As Global.System.Data.DataColumn
        
        Private columnnotdisp As Global.System.Data.DataColumn
        
        Private columnstyle As Global.System.Data.DataColumn
        
        Private columnlast_s_note As Global.System.Data.DataColumn
        
        Private columnss_snote As Global.System.Data.DataColumn
        
        Private columnuselast_s_note As Global.System.Data.DataColumn
        
        Private columnusess_snote As Global.System.Data.DataColumn
        
        Private columnnote_com1 As Global.System.Data.DataColumn
        
        Private columnsn_code As Global.System.Data.DataColumn
        
        Private columnsn2_code As Global.System.Data.DataColumn
        
        Private columnsf_code As Global.System.Data.DataColumn
        
        Private columnhina_flag As Global.System.Data.DataColumn
        
        Private columnu_date As Global.System.Data.DataColumn
        
        Private columnu_tanto As Global.System.Data.DataColumn
        
        Private columnking_num As Global.System.Data.DataColumn
        
        Private columnking_sync As Global.System.Data.DataColumn
        
        Private columnsync_number As Global.System.Data.DataColumn
        
        Private columnshiro_number As Global.System.Data.DataColumn
        
        Private columnss_tanto As Global.System.Data.DataColumn
        
        Private columnsms_id As Global.System.Data.DataColumn
        
        Private columnweb_kbn As Global.System.Data.DataColumn
        
        Private columnh_jwnet_kbn As Global.System.Data.DataColumn
        
        Private columnt_jwnet_kbn As Global.System.Data.DataColumn
        
        Private columns_jwnet_kbn As Global.System.Data.DataColumn
        
        Private columnjwnet_argekbn As Global.System.Data.DataColumn
        
        Private columnjwnet_reservkbn As Global.System.Data.DataColumn
        
        Private columnjwnet_errkbn As Global.System.Data.DataColumn
        
        Private columnu_kbn As Global.System.Data.DataColumn
        
        Private columnyk_kbn As Global.System.Data.DataColumn
        
        Private columnfinal_trader As Global.System.Data.DataColumn
        
        Private columnh_quant As Global.System.Data.DataColumn
        
        Private columnh_un_code As Global.System.Data.DataColumn
        
        Private columnt1_quant As Global.System.Data.DataColumn
        
        Private columnt1_un_code As Global.System.Data.DataColumn
        
        Private columnt2_quant As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnkey_num = MyBase.Columns("key_num")
            Me.columnh_code = MyBase.Columns("h_code")
            Me.columnord_no = MyBase.Columns("ord_no")
            Me.columnm_kbn = MyBase.Columns("m_kbn")
            Me.columnmani_kbn = MyBase.Columns("mani_kbn")
            Me.columnm_date = MyBase.Columns("m_date")
            Me.columnm_no = MyBase.Columns("m_no")
            Me.columnj_code = MyBase.Columns("j_code")
            Me.columnshozoku = MyBase.Columns("shozoku")
            Me.columnshimei = MyBase.Columns("shimei")
            Me.columnt_kbn = MyBase.Columns("t_kbn")
            Me.columnkind_code = MyBase.Columns("kind_code")
            Me.columnname_code = MyBase.Columns("name_code")
            Me.columnquant = MyBase.Columns("quant")
            Me.columnun_code = MyBase.Columns("un_code")
            Me.columnfg_code = MyBase.Columns("fg_code")
            Me.columnfg_name = MyBase.Columns("fg_name")
            Me.columnyb_code1 = MyBase.Columns("yb_code1")
            Me.columnyb_name1 = MyBase.Columns("yb_name1")
            Me.columnco_code1 = MyBase.Columns("co_code1")
            Me.columnsh_code1 = MyBase.Columns("sh_code1")
            Me.columnmidd_dis = MyBase.Columns("midd_dis")
            Me.columnlast_dis = MyBase.Columns("last_dis")
            Me.columnlast_s_code = MyBase.Columns("last_s_code")
            Me.columnlast_sj_code = MyBase.Columns("last_sj_code")
            Me.columnlast_date = MyBase.Columns("last_date")
            Me.columnt_code = MyBase.Columns("t_code")
            Me.columnt_l_no = MyBase.Columns("t_l_no")
            Me.columnt_l_noto = MyBase.Columns("t_l_noto")
            Me.columntn_code = MyBase.Columns("tn_code")
            Me.columntp_code = MyBase.Columns("tp_code")
            Me.columnt_tanto = MyBase.Columns("t_tanto")
            Me.columnt_date = MyBase.Columns("t_date")
            Me.columnt_yuka = MyBase.Columns("t_yuka")
            Me.columnt_tuka_un_code = MyBase.Columns("t_tuka_un_code")
            Me.columntj_code = MyBase.Columns("tj_code")
            Me.columns_code = MyBase.Columns("s_code")
            Me.columns_l_no = MyBase.Columns("s_l_no")
            Me.columns_tanto = MyBase.Columns("s_tanto")
            Me.columns_date = MyBase.Columns("s_date")
            Me.columnsj_code = MyBase.Columns("sj_code")
            Me.columns2_tanto = MyBase.Columns("s2_tanto")
            Me.columnss_date = MyBase.Columns("ss_date")
            Me.columnss_poace = MyBase.Columns("ss_poace")
            Me.columnss_scode = MyBase.Columns("ss_scode")
            Me.columnss_sjcode = MyBase.Columns("ss_sjcode")
            Me.columnss_number = MyBase.Columns("ss_number")
            Me.columnctrl_note = MyBase.Columns("ctrl_note")
            Me.columnt2_code = MyBase.Columns("t2_code")
            Me.columnt2_l_no = MyBase.Columns("t2_l_no")
            Me.columnt2_l_noto = MyBase.Columns("t2_l_noto")
            Me.columntn2_code = MyBase.Columns("tn2_code")
            Me.columntp2_code = MyBase.Columns("tp2_code")
            Me.columnt2_tanto = MyBase.Columns("t2_tanto")
            Me.columnt2_date = MyBase.Columns("t2_date")
            Me.columnt2_yuka = MyBase.Columns("t2_yuka")
            Me.columnt2_tuka_un_code = MyBase.Columns("t2_tuka_un_code")
            Me.columnt2j_code = MyBase.Columns("t2j_code")
            Me.columnt3_code = MyBase.Columns("t3_code")
            Me.columnt3_l_no = MyBase.Columns("t3_l_no")
            Me.columnt3_l_noto = MyBase.Columns("t3_l_noto")
            Me.columntn3_code = MyBase.Columns("tn3_code")
            Me.columntp3_code = MyBase.Columns("tp3_code")
            Me.columnt3_tanto = MyBase.Columns("t3_tanto")
            Me.columnt3_date = MyBase.Columns("t3_date")
            Me.columnt3_yuka = MyBase.Columns("t3_yuka")
            Me.columnt3_tuka_un_code = MyBase.Columns("t3_tuka_un_code")
            Me.columnt3j_code = MyBase.Columns("t3j_code")
            Me.columna_date = MyBase.Columns("a_date")
            Me.columnb2_date = MyBase.Columns("b2_date")
            Me.columnb4_date = MyBase.Columns("b4_date")
            Me.columnb6_date = MyBase.Columns("b6_date")
            Me.columnc2_date = MyBase.Columns("c2_date")
            Me.columnc2_kbn = MyBase.Columns("c2_kbn")
            Me.columnd_date = MyBase.Columns("d_date")
            Me.columne_date = MyBase.Columns("e_date")
            Me.columnprintout = MyBase.Columns("printout")
            Me.columnt_dispclass = MyBase.Columns("t_dispclass")
            Me.columns_dispclass = MyBase.Columns("s_dispclass")
            Me.columnjizenkyogi = MyBase.Columns("jizenkyogi")
            Me.columnkei_code = MyBase.Columns("kei_code")
            Me.columnkei_name = MyBase.Columns("kei_name")
            Me.columnt_t2_kbn = MyBase.Columns("t_t2_kbn")
            Me.columnt_sha_code = MyBase.Columns("t_sha_code")
            Me.columnt_sharyou = MyBase.Columns("t_sharyou")
            Me.columnt_shasyu = MyBase.Columns("t_shasyu")
            Me.columnt2_t3_kbn = MyBase.Columns("t2_t3_kbn")
            Me.columnt2_sha_code = MyBase.Columns("t2_sha_code")
            Me.columnt2_sharyou = MyBase.Columns("t2_sharyou")
            Me.columnt2_shasyu = MyBase.Columns("t2_shasyu")
            Me.columnt_yuka_kbn = MyBase.Columns("t_yuka_kbn")
            Me.columnt3_sha_code = MyBase.Columns("t3_sha_code")
            Me.columnt3_sharyou = MyBase.Columns("t3_sharyou")
            Me.columnt3_shasyu = MyBase.Columns("t3_shasyu")
            Me.columnsyum1 = MyBase.Columns("syum1")
            Me.columnsyum2 = MyBase.Columns("syum2")
            Me.columnnotdisp = MyBase.Columns("notdisp")
            Me.columnstyle = MyBase.Columns("style")
            Me.columnlast_s_note = MyBase.Columns("last_s_note")
            Me.columnss_snote = MyBase.Columns("ss_snote")
            Me.columnuselast_s_note = MyBase.Columns("uselast_s_note")
            Me.columnusess_snote = MyBase.Columns("usess_snote")
            Me.columnnote_com1 = MyBase.Columns("note_com1")
            Me.columnsn_code = MyBase.Columns("sn_code")
            Me.columnsn2_code = MyBase.Columns("sn2_code")
            Me.columnsf_code = MyBase.Columns("sf_code")
            Me.columnhina_flag = MyBase.Columns("hina_flag")
            Me.columnu_date = MyBase.Columns("u_date")
            Me.columnu_tanto = MyBase.Columns("u_tanto")
            Me.columnking_num = MyBase.Columns("king_num")
            Me.columnking_sync = MyBase.Columns("king_sync")
            Me.columnsync_number = MyBase.Columns("sync_number")
            Me.columnshiro_number = MyBase.Columns("shiro_number")
            Me.columnss_tanto = MyBase.Columns("ss_tanto")
            Me.columnsms_id = MyBase.Columns("ralbeto_id")
            Me.columnweb_kbn = MyBase.Columns("web_kbn")
            Me.columnh_jwnet_kbn = MyBase.Columns("h_jwnet_kbn")
            Me.columnt_jwnet_kbn = MyBase.Columns("t_jwnet_kbn")
            Me.columns_jwnet_kbn = MyBase.Columns("s_jwnet_kbn")
            Me.columnjwnet_argekbn = MyBase.Columns("jwnet_argekbn")
            Me.columnjwnet_reservkbn = MyBase.Columns("jwnet_reservkbn")
            Me.columnjwnet_errkbn = MyBase.Columns("jwnet_errkbn")
            Me.columnu_kbn = MyBase.Columns("u_kbn")
            Me.columnyk_kbn = MyBase.Columns("yk_kbn")
            Me.columnfinal_trader = MyBase.Columns("final_trader")
            Me.columnh_quant = MyBase.Columns("h_quant")
            Me.columnh_un_code = MyBase.Columns("h_un_code")
            Me.columnt1_quant = MyBase.Columns("t1_quant")
            Me.columnt1_un_code = MyBase.Columns("t1_un_code")
            Me.columnt2_quant = MyBase.Columns("t2_quant")
            Me.columnt2_un_code = MyBase.Columns("t2_un_code")
            Me.columnt3_quant = MyBase.Columns("t3_quant")
            Me.columnt3_un_code = MyBase.Columns("t3_un_code")
            Me.columns_quant = MyBase.Columns("s_quant")
            Me.columns_un_code = MyBase.Columns("s_un_code")
            Me.columnfinal_co_code = MyBase.Columns("final_co_code")
            Me.columnfinal_sh_code = MyBase.Columns("final_sh_code")
            Me.columnlock_kbn = MyBase.Columns("lock_kbn")
            Me.columncom_number1 = MyBase.Columns("com_number1")
            Me.columncom_number2 = MyBase.Columns("com_number2")
            Me.columncom_number3 = MyBase.Columns("com_number3")
            Me.columncom_bikou1 = MyBase.Columns("com_bikou1")
            Me.columncom_bikou2 = MyBase.Columns("com_bikou2")
            Me.columncom_bikou3 = MyBase.Columns("com_bikou3")
            Me.columncom_bikou4 = MyBase.Columns("com_bikou4")
            Me.columncom_bikou5 = MyBase.Columns("com_bikou5")
            Me.columnlock_date = MyBase.Columns("lock_date")
            Me.columnm01mail = MyBase.Columns("m01mail")
            Me.columnm03mail = MyBase.Columns("m03mail")
            Me.columnm05mail = MyBase.Columns("m05mail")
            Me.columnm01mail_date = MyBase.Columns("m01mail_date")
            Me.columnm03mail_date = MyBase.Columns("m03mail_date")
            Me.columnm05mail_date = MyBase.Columns("m05mail_date")
            Me.columnasp_date = MyBase.Columns("asp_date")
            Me.columnyoyaku_id = MyBase.Columns("yoyaku_id")
            Me.columnjwnet_kbn = MyBase.Columns("jwnet_kbn")
            Me.columnjwnet_code = MyBase.Columns("jwnet_code")
            Me.columnkukan = MyBase.Columns("kukan")
            Me.columnno = MyBase.Columns("no")
            Me.columnbClear = MyBase.Columns("bClear")
        End Sub
        
    End Class
    
End Class
