Partial Public Class dsAspData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class msdataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddmsdataRow(ByVal row As msdataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddmsdataRow( _
                    ByVal h_code As Integer,  _
                    ByVal ord_no As String,  _
                    ByVal m_kbn As Short,  _
                    ByVal mani_kbn As Integer,  _
                    ByVal m_date As Date,  _
                    ByVal m_no As Decimal,  _
                    ByVal j_code As Integer,  _
                    ByVal shozoku As String,  _
                    ByVal shimei As String,  _
                    ByVal t_kbn As Short,  _
                    ByVal kind_code As Integer,  _
                    ByVal name_code As Integer,  _
                    ByVal quant As Decimal,  _
                    ByVal un_code As Integer,  _
                    ByVal fg_code As Integer,  _
                    ByVal fg_name As String,  _
                    ByVal yb_code1 As Integer,  _
                    ByVal yb_name1 As String,  _
                    ByVal co_code1 As Integer,  _
                    ByVal sh_code1 As Integer,  _
                    ByVal midd_dis As String,  _
                    ByVal last_dis As String,  _
                    ByVal last_s_code As Integer,  _
                    ByVal last_sj_code As Integer,  _
                    ByVal last_date As Date,  _
                    ByVal s_code As Integer,  _
                    ByVal s_l_no As Decimal,  _
                    ByVal s_tanto As String,  _
                    ByVal s_date As Date,  _
                    ByVal sj_code As Integer,  _
                    ByVal s2_tanto As String,  _
                    ByVal ss_date As Date,  _
                    ByVal ss_place As Integer,  _
                    ByVal ss_scode As Integer,  _
                    ByVal ss_sjcode As Integer,  _
                    ByVal ss_number As String,  _
                    ByVal ctrt_note As String,  _
                    ByVal a_date As Date,  _
                    ByVal d_date As Date,  _
                    ByVal e_date As Date,  _
                    ByVal printout As Boolean,  _
                    ByVal jizenkyogi As String,  _
                    ByVal kei_code As Integer,  _
                    ByVal kei_name As String,  _
                    ByVal notdisp As Boolean,  _
                    ByVal Style As Integer,  _
                    ByVal last_s_note As String,  _
                    ByVal ss_snote As String,  _
                    ByVal useLast_s_note As Boolean,  _
                    ByVal useSs_snote As Boolean,  _
                    ByVal note_com1 As String,  _
                    ByVal sn_code As Integer,  _
                    ByVal sn2_code As Integer,  _
                    ByVal sf_code As Integer,  _
                    ByVal hina_flag As Boolean,  _
                    ByVal u_date As Date,  _
                    ByVal u_tanto As Integer,  _
                    ByVal king_num As Integer,  _
                    ByVal king_sync As Boolean,  _
                    ByVal sync_number As Integer,  _
                    ByVal shiro_number As Integer,  _
                    ByVal ss_tanto As String,  _
                    ByVal ralbeto_id As Integer,  _
                    ByVal web_kbn As Short,  _
                    ByVal dairi As Boolean,  _
                    ByVal final_kbn As Integer,  _
                    ByVal final_trader As Integer,  _
                    ByVal h_quant As Decimal,  _
                    ByVal h_un_code As Integer,  _
                    ByVal s_quant As Decimal,  _
                    ByVal s_un_code As Integer,  _
                    ByVal final_co_code As Integer,  _
                    ByVal final_sh_code As Integer,  _
                    ByVal lock_kbn As Boolean,  _
                    ByVal com_number1 As String,  _
                    ByVal com_number2 As String,  _
                    ByVal com_number3 As String,  _
                    ByVal com_bikou1 As String,  _
                    ByVal com_bikou2 As String,  _
                    ByVal com_bikou3 As String,  _
                    ByVal com_bikou4 As String,  _
                    ByVal com_bikou5 As String,  _
                    ByVal lock_date As Date,  _
                    ByVal m01mail As String,  _
                    ByVal sp_l_no As Decimal,  _
                    ByVal himo_bikou As String,  _
                    ByVal s_com_bikou As String,  _
                    ByVal dai_himo_pattern As Integer,  _
                    ByVal report As Integer,  _
                    ByVal t1_code As Integer,  _
                    ByVal t2_code As Integer,  _
                    ByVal t3_code As Integer,  _
                    ByVal t4_code As Integer,  _
                    ByVal t5_code As Integer) As msdataRow
            Dim msdataRowClass As msdataRow = CType(Me.NewRow,msdataRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, h_code, ord_no, m_kbn, mani_kbn, m_date, m_no, j_code, shozoku, shimei, t_kbn, kind_code, name_code, quant, un_code, fg_code, fg_name, yb_code1, yb_name1, co_code1, sh_code1, midd_dis, last_dis, last_s_code, last_sj_code, last_date, s_code, s_l_no, s_tanto, s_date, sj_code, s2_tanto, ss_date, ss_place, ss_scode, ss_sjcode, ss_number, ctrt_note, a_date, d_date, e_date, printout, jizenkyogi, kei_code, kei_name, notdisp, Style, last_s_note, ss_snote, useLast_s_note, useSs_snote, note_com1, sn_code, sn2_code, sf_code, hina_flag, u_date, u_tanto, king_num, king_sync, sync_number, shiro_number, ss_tanto, ralbeto_id, web_kbn, dairi, final_kbn, final_trader, h_quant, h_un_code, s_quant, s_un_code, final_co_code, final_sh_code, lock_kbn, com_number1, com_number2, com_number3, com_bikou1, com_bikou2, com_bikou3, com_bikou4, com_bikou5, lock_date, m01mail, sp_l_no, himo_bikou, s_com_bikou, dai_himo_pattern, report, t1_code, t2_code, t3_code, t4_code, t5_code}
            msdataRowClass.ItemArray = columnValuesArray
            Me.Rows.Add(msdataRowClass)
            Return msdataRowClass
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBykey_num(ByVal key_num As Integer) As msdataRow
            Return CType(Me.Rows.Find(New Object() {key_num}),msdataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As msdataDataTable = CType(MyBase.Clone, msdataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New msdataDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            columnkey_num = MyBase.Columns("key_num")
            columnh_code = MyBase.Columns("h_code")
            columnord_no = MyBase.Columns("ord_no")
            columnm_kbn = MyBase.Columns("m_kbn")
            columnmani_kbn = MyBase.Columns("mani_kbn")
            columnm_date = MyBase.Columns("m_date")
            columnm_no = MyBase.Columns("m_no")
            columnj_code = MyBase.Columns("j_code")
            columnshozoku = MyBase.Columns("shozoku")
            columnshimei = MyBase.Columns("shimei")
            columnt_kbn = MyBase.Columns("t_kbn")
            columnkind_code = MyBase.Columns("kind_code")
            columnname_code = MyBase.Columns("name_code")
            columnquant = MyBase.Columns("quant")
            columnun_code = MyBase.Columns("un_code")
            columnfg_code = MyBase.Columns("fg_code")
            columnfg_name = MyBase.Columns("fg_name")
            columnyb_code1 = MyBase.Columns("yb_code1")
            columnyb_name1 = MyBase.Columns("yb_name1")
            columnco_code1 = MyBase.Columns("co_code1")
            columnsh_code1 = MyBase.Columns("sh_code1")
            columnmidd_dis = MyBase.Columns("midd_dis")
            columnlast_dis = MyBase.Columns("last_dis")
            columnlast_s_code = MyBase.Columns("last_s_code")
            columnlast_sj_code = MyBase.Columns("last_sj_code")
            columnlast_date = MyBase.Columns("last_date")
            columns_code = MyBase.Columns("s_code")
            columns_l_no = MyBase.Columns("s_l_no")
            columns_tanto = MyBase.Columns("s_tanto")
            columns_date = MyBase.Columns("s_date")
            columnsj_code = MyBase.Columns("sj_code")
            columns2_tanto = MyBase.Columns("s2_tanto")
            columnss_date = MyBase.Columns("ss_date")
            columnss_place = MyBase.Columns("ss_place")
            columnss_scode = MyBase.Columns("ss_scode")
            columnss_sjcode = MyBase.Columns("ss_sjcode")
            columnss_number = MyBase.Columns("ss_number")
            columnctrt_note = MyBase.Columns("ctrt_note")
            columna_date = MyBase.Columns("a_date")
            columnd_date = MyBase.Columns("d_date")
            columne_date = MyBase.Columns("e_date")
            columnprintout = MyBase.Columns("printout")
            columnjizenkyogi = MyBase.Columns("jizenkyogi")
            columnkei_code = MyBase.Columns("kei_code")
            columnkei_name = MyBase.Columns("kei_name")
            columnnotdisp = MyBase.Columns("notdisp")
            columnStyle = MyBase.Columns("Style")
            columnlast_s_note = MyBase.Columns("last_s_note")
            columnss_snote = MyBase.Columns("ss_snote")
            columnuseLast_s_note = MyBase.Columns("useLast_s_note")
            columnuseSs_snote = MyBase.Columns("useSs_snote")
            columnnote_com1 = MyBase.Columns("note_com1")
            columnsn_code = MyBase.Columns("sn_code")
            columnsn2_code = MyBase.Columns("sn2_code")
            columnsf_code = MyBase.Columns("sf_code")
            columnhina_flag = MyBase.Columns("hina_flag")
            columnu_date = MyBase.Columns("u_date")
            columnu_tanto = MyBase.Columns("u_tanto")
            columnking_num = MyBase.Columns("king_num")
            columnking_sync = MyBase.Columns("king_sync")
            columnsync_number = MyBase.Columns("sync_number")
            columnshiro_number = MyBase.Columns("shiro_number")
            columnss_tanto = MyBase.Columns("ss_tanto")
            columnsms_id = MyBase.Columns("ralbeto_id")
            columnweb_kbn = MyBase.Columns("web_kbn")
            columndairi = MyBase.Columns("dairi")
            columnfinal_kbn = MyBase.Columns("final_kbn")
            columnfinal_trader = MyBase.Columns("final_trader")
            columnh_quant = MyBase.Columns("h_quant")
            columnh_un_code = MyBase.Columns("h_un_code")
            columns_quant = MyBase.Columns("s_quant")
            columns_un_code = MyBase.Columns("s_un_code")
            columnfinal_co_code = MyBase.Columns("final_co_code")
            columnfinal_sh_code = MyBase.Columns("final_sh_code")
            columnlock_kbn = MyBase.Columns("lock_kbn")
            columncom_number1 = MyBase.Columns("com_number1")
            columncom_number2 = MyBase.Columns("com_number2")
            columncom_number3 = MyBase.Columns("com_number3")
            columncom_bikou1 = MyBase.Columns("com_bikou1")
            columncom_bikou2 = MyBase.Columns("com_bikou2")
            columncom_bikou3 = MyBase.Columns("com_bikou3")
            columncom_bikou4 = MyBase.Columns("com_bikou4")
            columncom_bikou5 = MyBase.Columns("com_bikou5")
            columnlock_date = MyBase.Columns("lock_date")
            columnm01mail = MyBase.Columns("m01mail")
            columnsp_l_no = MyBase.Columns("sp_l_no")
            columnhimo_bikou = MyBase.Columns("himo_bikou")
            columns_com_bikou = MyBase.Columns("s_com_bikou")
            columndai_himo_pattern = MyBase.Columns("dai_himo_pattern")
            columnreport = MyBase.Columns("report")
            columnt1_code = MyBase.Columns("t1_code")
            columnt2_code = MyBase.Columns("t2_code")
            columnt3_code = MyBase.Columns("t3_code")
            columnt4_code = MyBase.Columns("t4_code")
            columnt5_code = MyBase.Columns("t5_code")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            columnkey_num = New Global.System.Data.DataColumn("key_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnkey_num)
            columnh_code = New Global.System.Data.DataColumn("h_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnh_code)
            columnord_no = New Global.System.Data.DataColumn("ord_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnord_no)
            columnm_kbn = New Global.System.Data.DataColumn("m_kbn", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnm_kbn)
            columnmani_kbn = New Global.System.Data.DataColumn("mani_kbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnmani_kbn)
            columnm_date = New Global.System.Data.DataColumn("m_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnm_date)
            columnm_no = New Global.System.Data.DataColumn("m_no", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnm_no)
            columnj_code = New Global.System.Data.DataColumn("j_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnj_code)
            columnshozoku = New Global.System.Data.DataColumn("shozoku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnshozoku)
            columnshimei = New Global.System.Data.DataColumn("shimei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnshimei)
            columnt_kbn = New Global.System.Data.DataColumn("t_kbn", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnt_kbn)
            columnkind_code = New Global.System.Data.DataColumn("kind_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnkind_code)
            columnname_code = New Global.System.Data.DataColumn("name_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnname_code)
            columnquant = New Global.System.Data.DataColumn("quant", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnquant)
            columnun_code = New Global.System.Data.DataColumn("un_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnun_code)
            columnfg_code = New Global.System.Data.DataColumn("fg_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnfg_code)
            columnfg_name = New Global.System.Data.DataColumn("fg_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnfg_name)
            columnyb_code1 = New Global.System.Data.DataColumn("yb_code1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnyb_code1)
            columnyb_name1 = New Global.System.Data.DataColumn("yb_name1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnyb_name1)
            columnco_code1 = New Global.System.Data.DataColumn("co_code1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnco_code1)
            columnsh_code1 = New Global.System.Data.DataColumn("sh_code1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnsh_code1)
            columnmidd_dis = New Global.System.Data.DataColumn("midd_dis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnmidd_dis)
            columnlast_dis = New Global.System.Data.DataColumn("last_dis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnlast_dis)
            columnlast_s_code = New Global.System.Data.DataColumn("last_s_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnlast_s_code)
            columnlast_sj_code = New Global.System.Data.DataColumn("last_sj_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnlast_sj_code)
            columnlast_date = New Global.System.Data.DataColumn("last_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnlast_date)
            columns_code = New Global.System.Data.DataColumn("s_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columns_code)
            columns_l_no = New Global.System.Data.DataColumn("s_l_no", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columns_l_no)
            columns_tanto = New Global.System.Data.DataColumn("s_tanto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columns_tanto)
            columns_date = New Global.System.Data.DataColumn("s_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columns_date)
            columnsj_code = New Global.System.Data.DataColumn("sj_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnsj_code)
            columns2_tanto = New Global.System.Data.DataColumn("s2_tanto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columns2_tanto)
            columnss_date = New Global.System.Data.DataColumn("ss_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnss_date)
            columnss_place = New Global.System.Data.DataColumn("ss_place", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnss_place)
            columnss_scode = New Global.System.Data.DataColumn("ss_scode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnss_scode)
            columnss_sjcode = New Global.System.Data.DataColumn("ss_sjcode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnss_sjcode)
            columnss_number = New Global.System.Data.DataColumn("ss_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnss_number)
            columnctrt_note = New Global.System.Data.DataColumn("ctrt_note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnctrt_note)
            columna_date = New Global.System.Data.DataColumn("a_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columna_date)
            columnd_date = New Global.System.Data.DataColumn("d_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnd_date)
            columne_date = New Global.System.Data.DataColumn("e_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columne_date)
            columnprintout = New Global.System.Data.DataColumn("printout", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnprintout)
            columnjizenkyogi = New Global.System.Data.DataColumn("jizenkyogi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnjizenkyogi)
            columnkei_code = New Global.System.Data.DataColumn("kei_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnkei_code)
            columnkei_name = New Global.System.Data.DataColumn("kei_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnkei_name)
            columnnotdisp = New Global.System.Data.DataColumn("notdisp", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnnotdisp)
            columnStyle = New Global.System.Data.DataColumn("Style", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnStyle)
            columnlast_s_note = New Global.System.Data.DataColumn("last_s_note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnlast_s_note)
            columnss_snote = New Global.System.Data.DataColumn("ss_snote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnss_snote)
            columnuseLast_s_note = New Global.System.Data.DataColumn("useLast_s_note", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnuseLast_s_note)
            columnuseSs_snote = New Global.System.Data.DataColumn("useSs_snote", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnuseSs_snote)
            columnnote_com1 = New Global.System.Data.DataColumn("note_com1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnnote_com1)
            columnsn_code = New Global.System.Data.DataColumn("sn_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnsn_code)
            columnsn2_code = New Global.System.Data.DataColumn("sn2_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnsn2_code)
            columnsf_code = New Global.System.Data.DataColumn("sf_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnsf_code)
            columnhina_flag = New Global.System.Data.DataColumn("hina_flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnhina_flag)
            columnu_date = New Global.System.Data.DataColumn("u_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnu_date)
            columnu_tanto = New Global.System.Data.DataColumn("u_tanto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnu_tanto)
            columnking_num = New Global.System.Data.DataColumn("king_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnking_num)
            columnking_sync = New Global.System.Data.DataColumn("king_sync", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnking_sync)
            columnsync_number = New Global.System.Data.DataColumn("sync_number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnsync_number)
            columnshiro_number = New Global.System.Data.DataColumn("shiro_number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnshiro_number)
            columnss_tanto = New Global.System.Data.DataColumn("ss_tanto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnss_tanto)
            columnsms_id = New Global.System.Data.DataColumn("ralbeto_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnsms_id)
            columnweb_kbn = New Global.System.Data.DataColumn("web_kbn", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnweb_kbn)
            columndairi = New Global.System.Data.DataColumn("dairi", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columndairi)
            columnfinal_kbn = New Global.System.Data.DataColumn("final_kbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnfinal_kbn)
            columnfinal_trader = New Global.System.Data.DataColumn("final_trader", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnfinal_trader)
            columnh_quant = New Global.System.Data.DataColumn("h_quant", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnh_quant)
            columnh_un_code = New Global.System.Data.DataColumn("h_un_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnh_un_code)
            columns_quant = New Global.System.Data.DataColumn("s_quant", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columns_quant)
            columns_un_code = New Global.System.Data.DataColumn("s_un_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columns_un_code)
            columnfinal_co_code = New Global.System.Data.DataColumn("final_co_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnfinal_co_code)
            columnfinal_sh_code = New Global.System.Data.DataColumn("final_sh_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnfinal_sh_code)
            columnlock_kbn = New Global.System.Data.DataColumn("lock_kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnlock_kbn)
            columncom_number1 = New Global.System.Data.DataColumn("com_number1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columncom_number1)
            columncom_number2 = New Global.System.Data.DataColumn("com_number2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columncom_number2)
            columncom_number3 = New Global.System.Data.DataColumn("com_number3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columncom_number3)
            columncom_bikou1 = New Global.System.Data.DataColumn("com_bikou1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columncom_bikou1)
            columncom_bikou2 = New Global.System.Data.DataColumn("com_bikou2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columncom_bikou2)
            columncom_bikou3 = New Global.System.Data.DataColumn("com_bikou3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columncom_bikou3)
            columncom_bikou4 = New Global.System.Data.DataColumn("com_bikou4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columncom_bikou4)
            columncom_bikou5 = New Global.System.Data.DataColumn("com_bikou5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columncom_bikou5)
            columnlock_date = New Global.System.Data.DataColumn("lock_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnlock_date)
            columnm01mail = New Global.System.Data.DataColumn("m01mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnm01mail)
            columnsp_l_no = New Global.System.Data.DataColumn("sp_l_no", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnsp_l_no)
            columnhimo_bikou = New Global.System.Data.DataColumn("himo_bikou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnhimo_bikou)
            columns_com_bikou = New Global.System.Data.DataColumn("s_com_bikou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columns_com_bikou)
            columndai_himo_pattern = New Global.System.Data.DataColumn("dai_himo_pattern", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columndai_himo_pattern)
            columnreport = New Global.System.Data.DataColumn("report", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnreport)
            columnt1_code = New Global.System.Data.DataColumn("t1_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnt1_code)
            columnt2_code = New Global.System.Data.DataColumn("t2_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnt2_code)
            columnt3_code = New Global.System.Data.DataColumn("t3_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnt3_code)
            columnt4_code = New Global.System.Data.DataColumn("t4_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnt4_code)
            columnt5_code = New Global.System.Data.DataColumn("t5_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnt5_code)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {columnkey_num}, true))
            columnkey_num.AutoIncrement = true
            columnkey_num.AutoIncrementSeed = -1
            columnkey_num.AutoIncrementStep = -1
            columnkey_num.AllowDBNull = false
            columnkey_num.ReadOnly = true
            columnkey_num.Unique = true
            columnord_no.MaxLength = 9
            columnshozoku.MaxLength = 24
            columnshimei.MaxLength = 24
            columnfg_name.MaxLength = 20
            columnyb_name1.MaxLength = 32
            columnmidd_dis.MaxLength = 1
            columnlast_dis.MaxLength = 50
            columns_tanto.MaxLength = 24
            columns2_tanto.MaxLength = 24
            columnss_number.MaxLength = 20
            columnctrt_note.MaxLength = 250
            columnjizenkyogi.MaxLength = 40
            columnkei_name.MaxLength = 6
            columnlast_s_note.MaxLength = 256
            columnss_snote.MaxLength = 256
            columnnote_com1.MaxLength = 256
            columnss_tanto.MaxLength = 24
            columndairi.ReadOnly = true
            columnfinal_kbn.ReadOnly = true
            columncom_number1.MaxLength = 20
            columncom_number2.MaxLength = 20
            columncom_number3.MaxLength = 20
            columncom_bikou1.MaxLength = 50
            columncom_bikou2.MaxLength = 50
            columncom_bikou3.MaxLength = 50
            columncom_bikou4.MaxLength = 50
            columncom_bikou5.MaxLength = 50
            columnm01mail.MaxLength = 50
            columnhimo_bikou.MaxLength = 20
            columns_com_bikou.MaxLength = 256
            columnt1_code.ReadOnly = true
            columnt2_code.ReadOnly = true
            columnt3_code.ReadOnly = true
            columnt4_code.ReadOnly = true
            columnt5_code.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewmsdataRow() As msdataRow
            Return CType(Me.NewRow,msdataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New msdataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(msdataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.msdataRowChangedEvent) Is Nothing) Then
                RaiseEvent msdataRowChanged(Me, New msdataRowChangeEvent(CType(e.Row,msdataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.msdataRowChangingEvent) Is Nothing) Then
                RaiseEvent msdataRowChanging(Me, New msdataRowChangeEvent(CType(e.Row,msdataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.msdataRowDeletedEvent) Is Nothing) Then
                RaiseEvent msdataRowDeleted(Me, New msdataRowChangeEvent(CType(e.Row,msdataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.msdataRowDeletingEvent) Is Nothing) Then
                RaiseEvent msdataRowDeleting(Me, New msdataRowChangeEvent(CType(e.Row,msdataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovemsdataRow(ByVal row As msdataRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
