Option Strict Off
Option Explicit On

Partial Public Class dsAspTable
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtPrintManiExDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnkey_num As Global.System.Data.DataColumn
        
        Private columnm_kbn As Global.System.Data.DataColumn
        
        Private columnm_date As Global.System.Data.DataColumn
        
        Private columnm_no As Global.System.Data.DataColumn
        
        Private columnh_code As Global.System.Data.DataColumn
        
        Private columnj_code As Global.System.Data.DataColumn
        
        Private columnshimei As Global.System.Data.DataColumn
        
        Private columnkind_code As Global.System.Data.DataColumn
        
        Private columnname_code As Global.System.Data.DataColumn
        
        Private columnquant As Global.System.Data.DataColumn
        
        Private columnun_code As Global.System.Data.DataColumn
        
        Private columnco_code As Global.System.Data.DataColumn
        
        Private columnsh_code As Global.System.Data.DataColumn
        
        Private columns_code As Global.System.Data.DataColumn
        
        Private columnsj_code As Global.System.Data.DataColumn
        
        Private columns_date As Global.System.Data.DataColumn
        
        Private columns_tanto As Global.System.Data.DataColumn
        
        Private columnss_scode As Global.System.Data.DataColumn
        
        Private columnss_date As Global.System.Data.DataColumn
        
        Private columnfinal_trader As Global.System.Data.DataColumn
        
        Private columnh_quant As Global.System.Data.DataColumn
        
        Private columnh_un_code As Global.System.Data.DataColumn
        
        Private columns_quant As Global.System.Data.DataColumn
        
        Private columns_un_code As Global.System.Data.DataColumn
        
        Private columnt1_code As Global.System.Data.DataColumn
        
        Private columnt1_tanto As Global.System.Data.DataColumn
        
        Private columnt1_date As Global.System.Data.DataColumn
        
        Private columnt1_quant As Global.System.Data.DataColumn
        
        Private columnt1_un_code As Global.System.Data.DataColumn
        
        Private columnt2_code As Global.System.Data.DataColumn
        
        Private columnt2_tanto As Global.System.Data.DataColumn
        
        Private columnt2_date As Global.System.Data.DataColumn
        
        Private columnt2_quant As Global.System.Data.DataColumn
        
        Private columnt2_un_code As Global.System.Data.DataColumn
        
        Private columnt3_code As Global.System.Data.DataColumn
        
        Private columnt3_tanto As Global.System.Data.DataColumn
        
        Private columnt3_date As Global.System.Data.DataColumn
        
        Private columnt3_quant As Global.System.Data.DataColumn
        
        Private columnt3_un_code As Global.System.Data.DataColumn
        
        Private columnt4_code As Global.System.Data.DataColumn
        
        Private columnt4_tanto As Global.System.Data.DataColumn
        
        Private columnt4_date As Global.System.Data.DataColumn
        
        Private columnt4_quant As Global.System.Data.DataColumn
        
        Private columnt4_un_code As Global.System.Data.DataColumn
        
        Private columnt5_code As Global.System.Data.DataColumn
        
        Private columnt5_tanto As Global.System.Data.DataColumn
        
        Private columnt5_date As Global.System.Data.DataColumn
        
        Private columnt5_quant As Global.System.Data.DataColumn
        
        Private columnt5_un_code As Global.System.Data.DataColumn
        
        Private columnyoyaku_id As Global.System.Data.DataColumn
        
        Private columnyoyaku_kbn As Global.System.Data.DataColumn
        
        Private columnjwnet_code As Global.System.Data.DataColumn
        
        Private columnkukan As Global.System.Data.DataColumn
        
        Private columnno As Global.System.Data.DataColumn
        
        Private columnbClear As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtPrintManiExRowChanged As dtPrintManiExRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtPrintManiExRowDeleting As dtPrintManiExRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtPrintManiExRowDeleted As dtPrintManiExRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AdddtPrintManiExRow(ByVal row As dtPrintManiExRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AdddtPrintManiExRow( _
                    ByVal key_num As Integer,  _
                    ByVal m_kbn As Integer,  _
                    ByVal m_date As Date,  _
                    ByVal m_no As Long,  _
                    ByVal h_code As Integer,  _
                    ByVal j_code As Integer,  _
                    ByVal shimei As String,  _
                    ByVal kind_code As Integer,  _
                    ByVal name_code As Integer,  _
                    ByVal quant As Decimal,  _
                    ByVal un_code As Integer,  _
                    ByVal co_code As Integer,  _
                    ByVal sh_code As Integer,  _
                    ByVal s_code As Integer,  _
                    ByVal sj_code As Integer,  _
                    ByVal s_date As Date,  _
                    ByVal s_tanto As String,  _
                    ByVal ss_scode As Integer,  _
                    ByVal ss_date As Date,  _
                    ByVal final_trader As Integer,  _
                    ByVal h_quant As Decimal,  _
                    ByVal h_un_code As Integer,  _
                    ByVal s_quant As Decimal,  _
                    ByVal s_un_code As Integer,  _
                    ByVal t1_code As Integer,  _
                    ByVal t1_tanto As String,  _
                    ByVal t1_date As Date,  _
                    ByVal t1_quant As Decimal,  _
                    ByVal t1_un_code As Integer,  _
                    ByVal t2_code As Integer,  _
                    ByVal t2_tanto As String,  _
                    ByVal t2_date As Date,  _
                    ByVal t2_quant As Decimal,  _
                    ByVal t2_un_code As Integer,  _
                    ByVal t3_code As Integer,  _
                    ByVal t3_tanto As String,  _
                    ByVal t3_date As Date,  _
                    ByVal t3_quant As Decimal,  _
                    ByVal t3_un_code As Integer,  _
                    ByVal t4_code As Integer,  _
                    ByVal t4_tanto As String,  _
                    ByVal t4_date As Date,  _
                    ByVal t4_quant As Decimal,  _
                    ByVal t4_un_code As Integer,  _
                    ByVal t5_code As Integer,  _
                    ByVal t5_tanto As String,  _
                    ByVal t5_date As Date,  _
                    ByVal t5_quant As Decimal,  _
                    ByVal t5_un_code As Integer,  _
                    ByVal yoyaku_id As Long,  _
                    ByVal yoyaku_kbn As Integer,  _
                    ByVal jwnet_code As String,  _
                    ByVal kukan As Integer,  _
                    ByVal no As Integer,  _
                    ByVal bClear As Boolean) As dtPrintManiExRow
            Dim row0 As dtPrintManiExRow = CType(Me.NewRow,dtPrintManiExRow)
            Dim columnValuesArray() As Object = New Object() {key_num, m_kbn, m_date, m_no, h_code, j_code, shimei, kind_code, name_code, quant, un_code, co_code, sh_code, s_code, sj_code, s_date, s_tanto, ss_scode, ss_date, final_trader, h_quant, h_un_code, s_quant, s_un_code, t1_code, t1_tanto, t1_date, t1_quant, t1_un_code, t2_code, t2_tanto, t2_date, t2_quant, t2_un_code, t3_code, t3_tanto, t3_date, t3_quant, t3_un_code, t4_code, t4_tanto, t4_date, t4_quant, t4_un_code, t5_code, t5_tanto, t5_date, t5_quant, t5_un_code, yoyaku_id, yoyaku_kbn, jwnet_code, kukan, no, bClear}
            row0.ItemArray = columnValuesArray
            Me.Rows.Add(row0)
            Return row0
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByno(ByVal no As Integer) As dtPrintManiExRow
            Return CType(Me.Rows.Find(New Object() {no}),dtPrintManiExRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtPrintManiExDataTable = CType(MyBase.Clone,dtPrintManiExDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtPrintManiExDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnkey_num = MyBase.Columns("key_num")
            Me.columnm_kbn = MyBase.Columns("m_kbn")
            Me.columnm_date = MyBase.Columns("m_date")
            Me.columnm_no = MyBase.Columns("m_no")
            Me.columnh_code = MyBase.Columns("h_code")
            Me.columnj_code = MyBase.Columns("j_code")
            Me.columnshimei = MyBase.Columns("shimei")
            Me.columnkind_code = MyBase.Columns("kind_code")
            Me.columnname_code = MyBase.Columns("name_code")
            Me.columnquant = MyBase.Columns("quant")
            Me.columnun_code = MyBase.Columns("un_code")
            Me.columnco_code = MyBase.Columns("co_code")
            Me.columnsh_code = MyBase.Columns("sh_code")
            Me.columns_code = MyBase.Columns("s_code")
            Me.columnsj_code = MyBase.Columns("sj_code")
            Me.columns_date = MyBase.Columns("s_date")
            Me.columns_tanto = MyBase.Columns("s_tanto")
            Me.columnss_scode = MyBase.Columns("ss_scode")
            Me.columnss_date = MyBase.Columns("ss_date")
            Me.columnfinal_trader = MyBase.Columns("final_trader")
            Me.columnh_quant = MyBase.Columns("h_quant")
            Me.columnh_un_code = MyBase.Columns("h_un_code")
            Me.columns_quant = MyBase.Columns("s_quant")
            Me.columns_un_code = MyBase.Columns("s_un_code")
            Me.columnt1_code = MyBase.Columns("t1_code")
            Me.columnt1_tanto = MyBase.Columns("t1_tanto")
            Me.columnt1_date = MyBase.Columns("t1_date")
            Me.columnt1_quant = MyBase.Columns("t1_quant")
            Me.columnt1_un_code = MyBase.Columns("t1_un_code")
            Me.columnt2_code = MyBase.Columns("t2_code")
            Me.columnt2_tanto = MyBase.Columns("t2_tanto")
            Me.columnt2_date = MyBase.Columns("t2_date")
            Me.columnt2_quant = MyBase.Columns("t2_quant")
            Me.columnt2_un_code = MyBase.Columns("t2_un_code")
            Me.columnt3_code = MyBase.Columns("t3_code")
            Me.columnt3_tanto = MyBase.Columns("t3_tanto")
            Me.columnt3_date = MyBase.Columns("t3_date")
            Me.columnt3_quant = MyBase.Columns("t3_quant")
            Me.columnt3_un_code = MyBase.Columns("t3_un_code")
            Me.columnt4_code = MyBase.Columns("t4_code")
            Me.columnt4_tanto = MyBase.Columns("t4_tanto")
            Me.columnt4_date = MyBase.Columns("t4_date")
            Me.columnt4_quant = MyBase.Columns("t4_quant")
            Me.columnt4_un_code = MyBase.Columns("t4_un_code")
            Me.columnt5_code = MyBase.Columns("t5_code")
            Me.columnt5_tanto = MyBase.Columns("t5_tanto")
            Me.columnt5_date = MyBase.Columns("t5_date")
            Me.columnt5_quant = MyBase.Columns("t5_quant")
            Me.columnt5_un_code = MyBase.Columns("t5_un_code")
            Me.columnyoyaku_id = MyBase.Columns("yoyaku_id")
            Me.columnyoyaku_kbn = MyBase.Columns("yoyaku_kbn")
            Me.columnjwnet_code = MyBase.Columns("jwnet_code")
            Me.columnkukan = MyBase.Columns("kukan")
            Me.columnno = MyBase.Columns("no")
            Me.columnbClear = MyBase.Columns("bClear")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnkey_num = New Global.System.Data.DataColumn("key_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkey_num)
            Me.columnm_kbn = New Global.System.Data.DataColumn("m_kbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_kbn)
            Me.columnm_date = New Global.System.Data.DataColumn("m_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_date)
            Me.columnm_no = New Global.System.Data.DataColumn("m_no", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_no)
            Me.columnh_code = New Global.System.Data.DataColumn("h_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh_code)
            Me.columnj_code = New Global.System.Data.DataColumn("j_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnj_code)
            Me.columnshimei = New Global.System.Data.DataColumn("shimei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshimei)
            Me.columnkind_code = New Global.System.Data.DataColumn("kind_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkind_code)
            Me.columnname_code = New Global.System.Data.DataColumn("name_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname_code)
            Me.columnquant = New Global.System.Data.DataColumn("quant", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquant)
            Me.columnun_code = New Global.System.Data.DataColumn("un_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnun_code)
            Me.columnco_code = New Global.System.Data.DataColumn("co_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnco_code)
            Me.columnsh_code = New Global.System.Data.DataColumn("sh_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsh_code)
            Me.columns_code = New Global.System.Data.DataColumn("s_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_code)
            Me.columnsj_code = New Global.System.Data.DataColumn("sj_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsj_code)
            Me.columns_date = New Global.System.Data.DataColumn("s_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_date)
            Me.columns_tanto = New Global.System.Data.DataColumn("s_tanto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_tanto)
            Me.columnss_scode = New Global.System.Data.DataColumn("ss_scode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnss_scode)
            Me.columnss_date = New Global.System.Data.DataColumn("ss_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnss_date)
            Me.columnfinal_trader = New Global.System.Data.DataColumn("final_trader", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfinal_trader)
            Me.columnh_quant = New Global.System.Data.DataColumn("h_quant", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh_quant)
            Me.columnh_un_code = New Global.System.Data.DataColumn("h_un_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh_un_code)
            Me.columns_quant = New Global.System.Data.DataColumn("s_quant", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_quant)
            Me.columns_un_code = New Global.System.Data.DataColumn("s_un_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_un_code)
            Me.columnt1_code = New Global.System.Data.DataColumn("t1_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt1_code)
            Me.columnt1_tanto = New Global.System.Data.DataColumn("t1_tanto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt1_tanto)
            Me.columnt1_date = New Global.System.Data.DataColumn("t1_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt1_date)
            Me.columnt1_quant = New Global.System.Data.DataColumn("t1_quant", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt1_quant)
            Me.columnt1_un_code = New Global.System.Data.DataColumn("t1_un_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt1_un_code)
            Me.columnt2_code = New Global.System.Data.DataColumn("t2_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt2_code)
            Me.columnt2_tanto = New Global.System.Data.DataColumn("t2_tanto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt2_tanto)
            Me.columnt2_date = New Global.System.Data.DataColumn("t2_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt2_date)
            Me.columnt2_quant = New Global.System.Data.DataColumn("t2_quant", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt2_quant)
            Me.columnt2_un_code = New Global.System.Data.DataColumn("t2_un_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt2_un_code)
            Me.columnt3_code = New Global.System.Data.DataColumn("t3_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt3_code)
            Me.columnt3_tanto = New Global.System.Data.DataColumn("t3_tanto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt3_tanto)
            Me.columnt3_date = New Global.System.Data.DataColumn("t3_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt3_date)
            Me.columnt3_quant = New Global.System.Data.DataColumn("t3_quant", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt3_quant)
            Me.columnt3_un_code = New Global.System.Data.DataColumn("t3_un_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt3_un_code)
            Me.columnt4_code = New Global.System.Data.DataColumn("t4_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt4_code)
            Me.columnt4_tanto = New Global.System.Data.DataColumn("t4_tanto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt4_tanto)
            Me.columnt4_date = New Global.System.Data.DataColumn("t4_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt4_date)
            Me.columnt4_quant = New Global.System.Data.DataColumn("t4_quant", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt4_quant)
            Me.columnt4_un_code = New Global.System.Data.DataColumn("t4_un_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt4_un_code)
            Me.columnt5_code = New Global.System.Data.DataColumn("t5_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt5_code)
            Me.columnt5_tanto = New Global.System.Data.DataColumn("t5_tanto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt5_tanto)
            Me.columnt5_date = New Global.System.Data.DataColumn("t5_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt5_date)
            Me.columnt5_quant = New Global.System.Data.DataColumn("t5_quant", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt5_quant)
            Me.columnt5_un_code = New Global.System.Data.DataColumn("t5_un_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt5_un_code)
            Me.columnyoyaku_id = New Global.System.Data.DataColumn("yoyaku_id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyoyaku_id)
            Me.columnyoyaku_kbn = New Global.System.Data.DataColumn("yoyaku_kbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyoyaku_kbn)
            Me.columnjwnet_code = New Global.System.Data.DataColumn("jwnet_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjwnet_code)
            Me.columnkukan = New Global.System.Data.DataColumn("kukan", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkukan)
            Me.columnno = New Global.System.Data.DataColumn("no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnno)
            Me.columnbClear = New Global.System.Data.DataColumn("bClear", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbClear)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnno}, true))
            Me.columnkey_num.DefaultValue = CType(0,Integer)
            Me.columnm_kbn.DefaultValue = CType(0,Integer)
            Me.columnm_no.DefaultValue = CType(0,Long)
            Me.columnh_code.DefaultValue = CType(0,Integer)
            Me.columnj_code.DefaultValue = CType(0,Integer)
            Me.columnshimei.DefaultValue = CType("",String)
            Me.columnshimei.MaxLength = 24
            Me.columnkind_code.DefaultValue = CType(0,Integer)
            Me.columnname_code.DefaultValue = CType(0,Integer)
            Me.columnquant.DefaultValue = CType(0,Decimal)
            Me.columnun_code.DefaultValue = CType(0,Integer)
            Me.columnco_code.DefaultValue = CType(0,Integer)
            Me.columnsh_code.DefaultValue = CType(0,Integer)
            Me.columns_code.DefaultValue = CType(0,Integer)
            Me.columnsj_code.DefaultValue = CType(0,Integer)
            Me.columns_tanto.DefaultValue = CType("",String)
            Me.columns_tanto.MaxLength = 24
            Me.columnss_scode.DefaultValue = CType(0,Integer)
            Me.columnfinal_trader.DefaultValue = CType(0,Integer)
            Me.columnh_quant.DefaultValue = CType(0,Decimal)
            Me.columnh_un_code.DefaultValue = CType(0,Integer)
            Me.columns_quant.DefaultValue = CType(0,Decimal)
            Me.columns_un_code.DefaultValue = CType(0,Integer)
            Me.columnt1_code.DefaultValue = CType(0,Integer)
            Me.columnt1_tanto.DefaultValue = CType("",String)
            Me.columnt1_quant.DefaultValue = CType(0,Decimal)
            Me.columnt1_un_code.DefaultValue = CType(0,Integer)
            Me.columnt2_code.DefaultValue = CType(0,Integer)
            Me.columnt2_tanto.DefaultValue = CType("",String)
            Me.columnt2_quant.DefaultValue = CType(0,Decimal)
            Me.columnt2_un_code.DefaultValue = CType(0,Integer)
            Me.columnt3_code.DefaultValue = CType(0,Integer)
            Me.columnt3_tanto.DefaultValue = CType("",String)
            Me.columnt3_quant.DefaultValue = CType(0,Decimal)
            Me.columnt3_un_code.DefaultValue = CType(0,Integer)
            Me.columnt4_code.DefaultValue = CType(0,Integer)
            Me.columnt4_tanto.DefaultValue = CType("",String)
            Me.columnt4_quant.DefaultValue = CType(0,Decimal)
            Me.columnt4_un_code.DefaultValue = CType(0,Integer)
            Me.columnt5_code.DefaultValue = CType(0,Integer)
            Me.columnt5_tanto.DefaultValue = CType("",String)
            Me.columnt5_quant.DefaultValue = CType(0,Decimal)
            Me.columnt5_un_code.DefaultValue = CType(0,Integer)
            Me.columnyoyaku_id.DefaultValue = CType(0,Long)
            Me.columnyoyaku_kbn.DefaultValue = CType(0,Integer)
            Me.columnjwnet_code.DefaultValue = CType("",String)
            Me.columnkukan.DefaultValue = CType(0,Integer)
            Me.columnno.AllowDBNull = false
            Me.columnno.Unique = true
            Me.columnno.DefaultValue = CType(0,Integer)
            Me.columnbClear.AllowDBNull = false
            Me.columnbClear.DefaultValue = CType(false,Boolean)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewdtPrintManiExRow() As dtPrintManiExRow
            Return CType(Me.NewRow,dtPrintManiExRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtPrintManiExRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtPrintManiExRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtPrintManiExRowChanged(Me, New dtPrintManiExRowChangeEvent(CType(e.Row,dtPrintManiExRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtPrintManiExRowChanging(Me, New dtPrintManiExRowChangeEvent(CType(e.Row,dtPrintManiExRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtPrintManiExRowDeleted(Me, New dtPrintManiExRowChangeEvent(CType(e.Row,dtPrintManiExRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtPrintManiExRowDeleting(Me, New dtPrintManiExRowChangeEvent(CType(e.Row,dtPrintManiExRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovedtPrintManiExRow(ByVal row As dtPrintManiExRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
