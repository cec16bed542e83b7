Option Strict Off
Option Explicit On

Partial Public Class dsAspTable
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtPrintManiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnt2_un_code As Global.System.Data.DataColumn
        
        Private columnt3_quant As Global.System.Data.DataColumn
        
        Private columnt3_un_code As Global.System.Data.DataColumn
        
        Private columns_quant As Global.System.Data.DataColumn
        
        Private columns_un_code As Global.System.Data.DataColumn
        
        Private columnfinal_co_code As Global.System.Data.DataColumn
        
        Private columnfinal_sh_code As Global.System.Data.DataColumn
        
        Private columnlock_kbn As Global.System.Data.DataColumn
        
        Private columncom_number1 As Global.System.Data.DataColumn
        
        Private columncom_number2 As Global.System.Data.DataColumn
        
        Private columncom_number3 As Global.System.Data.DataColumn
        
        Private columncom_bikou1 As Global.System.Data.DataColumn
        
        Private columncom_bikou2 As Global.System.Data.DataColumn
        
        Private columncom_bikou3 As Global.System.Data.DataColumn
        
        Private columncom_bikou4 As Global.System.Data.DataColumn
        
        Private columncom_bikou5 As Global.System.Data.DataColumn
        
        Private columnlock_date As Global.System.Data.DataColumn
        
        Private columnm01mail As Global.System.Data.DataColumn
        
        Private columnm03mail As Global.System.Data.DataColumn
        
        Private columnm05mail As Global.System.Data.DataColumn
        
        Private columnm01mail_date As Global.System.Data.DataColumn
        
        Private columnm03mail_date As Global.System.Data.DataColumn
        
        Private columnm05mail_date As Global.System.Data.DataColumn
        
        Private columnasp_date As Global.System.Data.DataColumn
        
        Private columnyoyaku_id As Global.System.Data.DataColumn
        
        Private columnjwnet_kbn As Global.System.Data.DataColumn
        
        Private columnjwnet_code As Global.System.Data.DataColumn
        
        Private columnkukan As Global.System.Data.DataColumn
        
        Private columnno As Global.System.Data.DataColumn
        
        Private columnbClear As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property t2_un_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnt2_un_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property t3_quantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnt3_quant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property t3_un_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnt3_un_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_quantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_quant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_un_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_un_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property final_co_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfinal_co_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property final_sh_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfinal_sh_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lock_kbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlock_kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property com_number1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncom_number1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property com_number2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncom_number2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property com_number3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncom_number3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property com_bikou1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncom_bikou1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property com_bikou2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncom_bikou2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property com_bikou3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncom_bikou3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property com_bikou4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncom_bikou4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property com_bikou5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncom_bikou5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lock_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlock_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m01mailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm01mail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m03mailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm03mail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m05mailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm05mail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m01mail_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm01mail_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m03mail_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm03mail_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m05mail_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm05mail_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property asp_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnasp_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property yoyaku_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnyoyaku_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jwnet_kbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjwnet_kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jwnet_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjwnet_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kukanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkukan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bClearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbClear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtPrintManiRow
            Get
                Return CType(Me.Rows(index),dtPrintManiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtPrintManiRowChanging As dtPrintManiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtPrintManiRowChanged As dtPrintManiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtPrintManiRowDeleting As dtPrintManiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtPrintManiRowDeleted As dtPrintManiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AdddtPrintManiRow(ByVal row As dtPrintManiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AdddtPrintManiRow( _
                    ByVal key_num As Integer,  _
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
                    ByVal t_code As Integer,  _
                    ByVal t_l_no As Decimal,  _
                    ByVal t_l_noto As Decimal,  _
                    ByVal tn_code As Integer,  _
                    ByVal tp_code As Integer,  _
                    ByVal t_tanto As String,  _
                    ByVal t_date As Date,  _
                    ByVal t_yuka As Decimal,  _
                    ByVal t_tuka_un_code As Integer,  _
                    ByVal tj_code As Integer,  _
                    ByVal s_code As Integer,  _
                    ByVal s_l_no As Decimal,  _
                    ByVal s_tanto As String,  _
                    ByVal s_date As Date,  _
                    ByVal sj_code As Integer,  _
                    ByVal s2_tanto As String,  _
                    ByVal ss_date As Date,  _
                    ByVal ss_poace As Integer,  _
                    ByVal ss_scode As Integer,  _
                    ByVal ss_sjcode As Integer,  _
                    ByVal ss_number As String,  _
                    ByVal ctrl_note As String,  _
                    ByVal t2_code As Integer,  _
                    ByVal t2_l_no As Decimal,  _
                    ByVal t2_l_noto As Decimal,  _
                    ByVal tn2_code As Integer,  _
                    ByVal tp2_code As Integer,  _
                    ByVal t2_tanto As String,  _
                    ByVal t2_date As Date,  _
                    ByVal t2_yuka As Decimal,  _
                    ByVal t2_tuka_un_code As Integer,  _
                    ByVal t2j_code As Integer,  _
                    ByVal t3_code As Integer,  _
                    ByVal t3_l_no As Decimal,  _
                    ByVal t3_l_noto As Decimal,  _
                    ByVal tn3_code As Integer,  _
                    ByVal tp3_code As Integer,  _
                    ByVal t3_tanto As String,  _
                    ByVal t3_date As Date,  _
                    ByVal t3_yuka As Decimal,  _
                    ByVal t3_tuka_un_code As Integer,  _
                    ByVal t3j_code As Integer,  _
                    ByVal a_date As Date,  _
                    ByVal b2_date As Date,  _
                    ByVal b4_date As Date,  _
                    ByVal b6_date As Date,  _
                    ByVal c2_date As Date,  _
                    ByVal c2_kbn As Short,  _
                    ByVal d_date As Date,  _
                    ByVal e_date As Date,  _
                    ByVal printout As Boolean,  _
                    ByVal t_dispclass As Integer,  _
                    ByVal s_dispclass As Integer,  _
                    ByVal jizenkyogi As String,  _
                    ByVal kei_code As Integer,  _
                    ByVal kei_name As String,  _
                    ByVal t_t2_kbn As Boolean,  _
                    ByVal t_sha_code As Integer,  _
                    ByVal t_sharyou As String,  _
                    ByVal t_shasyu As String,  _
                    ByVal t2_t3_kbn As Boolean,  _
                    ByVal t2_sha_code As Integer,  _
                    ByVal t2_sharyou As String,  _
                    ByVal t2_shasyu As String,  _
                    ByVal t_yuka_kbn As Boolean,  _
                    ByVal t3_sha_code As Integer,  _
                    ByVal t3_sharyou As String,  _
                    ByVal t3_shasyu As String,  _
                    ByVal syum1 As String,  _
                    ByVal syum2 As String,  _
                    ByVal notdisp As Boolean,  _
                    ByVal style As Integer,  _
                    ByVal last_s_note As String,  _
                    ByVal ss_snote As String,  _
                    ByVal uselast_s_note As Boolean,  _
                    ByVal usess_snote As Boolean,  _
                    ByVal note_com1 As String,  _
                    ByVal sn_code As Integer,  _
                    ByVal sn2_code As Integer,  _
                    ByVal sf_code As Short,  _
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
                    ByVal h_jwnet_kbn As Integer,  _
                    ByVal t_jwnet_kbn As Integer,  _
                    ByVal s_jwnet_kbn As Integer,  _
                    ByVal jwnet_argekbn As Integer,  _
                    ByVal jwnet_reservkbn As Integer,  _
                    ByVal jwnet_errkbn As Integer,  _
                    ByVal u_kbn As Integer,  _
                    ByVal yk_kbn As Boolean,  _
                    ByVal final_trader As Integer,  _
                    ByVal h_quant As Decimal,  _
                    ByVal h_un_code As Integer,  _
                    ByVal t1_quant As Decimal,  _
                    ByVal t1_un_code As Integer,  _
                    ByVal t2_quant As Decimal,  _
                    ByVal t2_un_code As Integer,  _
                    ByVal t3_quant As Decimal,  _
                    ByVal t3_un_code As Integer,  _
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
                    ByVal m03mail As String,  _
                    ByVal m05mail As String,  _
                    ByVal m01mail_date As String,  _
                    ByVal m03mail_date As String,  _
                    ByVal m05mail_date As String,  _
                    ByVal asp_date As String,  _
                    ByVal yoyaku_id As Integer,  _
                    ByVal jwnet_kbn As Integer,  _
                    ByVal jwnet_code As String,  _
                    ByVal kukan As Integer,  _
                    ByVal no As Integer,  _
                    ByVal bClear As Boolean) As dtPrintManiRow
            Dim rowdtPrintManiRow As dtPrintManiRow = CType(Me.NewRow,dtPrintManiRow)
            Dim columnValuesArray() As Object = New Object() {key_num, h_code, ord_no, m_kbn, mani_kbn, m_date, m_no, j_code, shozoku, shimei, t_kbn, kind_code, name_code, quant, un_code, fg_code, fg_name, yb_code1, yb_name1, co_code1, sh_code1, midd_dis, last_dis, last_s_code, last_sj_code, last_date, t_code, t_l_no, t_l_noto, tn_code, tp_code, t_tanto, t_date, t_yuka, t_tuka_un_code, tj_code, s_code, s_l_no, s_tanto, s_date, sj_code, s2_tanto, ss_date, ss_poace, ss_scode, ss_sjcode, ss_number, ctrl_note, t2_code, t2_l_no, t2_l_noto, tn2_code, tp2_code, t2_tanto, t2_date, t2_yuka, t2_tuka_un_code, t2j_code, t3_code, t3_l_no, t3_l_noto, tn3_code, tp3_code, t3_tanto, t3_date, t3_yuka, t3_tuka_un_code, t3j_code, a_date, b2_date, b4_date, b6_date, c2_date, c2_kbn, d_date, e_date, printout, t_dispclass, s_dispclass, jizenkyogi, kei_code, kei_name, t_t2_kbn, t_sha_code, t_sharyou, t_shasyu, t2_t3_kbn, t2_sha_code, t2_sharyou, t2_shasyu, t_yuka_kbn, t3_sha_code, t3_sharyou, t3_shasyu, syum1, syum2, notdisp, style, last_s_note, ss_snote, uselast_s_note, usess_snote, note_com1, sn_code, sn2_code, sf_code, hina_flag, u_date, u_tanto, king_num, king_sync, sync_number, shiro_number, ss_tanto, ralbeto_id, web_kbn, h_jwnet_kbn, t_jwnet_kbn, s_jwnet_kbn, jwnet_argekbn, jwnet_reservkbn, jwnet_errkbn, u_kbn, yk_kbn, final_trader, h_quant, h_un_code, t1_quant, t1_un_code, t2_quant, t2_un_code, t3_quant, t3_un_code, s_quant, s_un_code, final_co_code, final_sh_code, lock_kbn, com_number1, com_number2, com_number3, com_bikou1, com_bikou2, com_bikou3, com_bikou4, com_bikou5, lock_date, m01mail, m03mail, m05mail, m01mail_date, m03mail_date, m05mail_date, asp_date, yoyaku_id, jwnet_kbn, jwnet_code, kukan, no, bClear}
            rowdtPrintManiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtPrintManiRow)
            Return rowdtPrintManiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByno(ByVal no As Integer) As dtPrintManiRow
            Return CType(Me.Rows.Find(New Object() {no}),dtPrintManiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtPrintManiDataTable = CType(MyBase.Clone,dtPrintManiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtPrintManiDataTable()
        End Function
        
    End Class
    
End Class
