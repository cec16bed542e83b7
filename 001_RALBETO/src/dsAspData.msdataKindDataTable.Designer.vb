Option Strict Off
Option Explicit On

Partial Public Class dsAspData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class msdataKindDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnauto_num As Global.System.Data.DataColumn
        
        Private columnkey_num As Global.System.Data.DataColumn
        
        Private columnrow_num As Global.System.Data.DataColumn
        
        Private columnkind_code As Global.System.Data.DataColumn
        
        Private columnm10_m_kbn As Global.System.Data.DataColumn
        
        Private columnm10_mkind_code As Global.System.Data.DataColumn
        
        Private columnquant As Global.System.Data.DataColumn
        
        Private columnun_code As Global.System.Data.DataColumn
        
        Private columnsh_code As Global.System.Data.DataColumn
        
        Private columnco_code As Global.System.Data.DataColumn
        
        Private columnyk_kbn As Global.System.Data.DataColumn
        
        Private columns_code As Global.System.Data.DataColumn
        
        Private columnsj_code As Global.System.Data.DataColumn
        
        Private columnkind_codes As Global.System.Data.DataColumn
        
        Private columnsh_codes As Global.System.Data.DataColumn
        
        Private columnco_codes As Global.System.Data.DataColumn
        
        Private columnss_value As Global.System.Data.DataColumn
        
        Private columnu_date As Global.System.Data.DataColumn
        
        Private columnu_tanto As Global.System.Data.DataColumn
        
        Private columnRALBETO_ID As Global.System.Data.DataColumn
        
        Private columnWEB_KBN As Global.System.Data.DataColumn
        
        Private columnname_code As Global.System.Data.DataColumn
        
        Private columnname_codes As Global.System.Data.DataColumn
        
        Private columnquant_r As Global.System.Data.DataColumn
        
        Private columnun_code_r As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "msdataKind"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property auto_numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnauto_num
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property key_numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkey_num
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property row_numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrow_num
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kind_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkind_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m10_m_kbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm10_m_kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m10_mkind_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm10_mkind_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property quantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnquant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property un_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnun_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sh_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsh_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property co_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnco_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property yk_kbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnyk_kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sj_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsj_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kind_codesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkind_codes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sh_codesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsh_codes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property co_codesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnco_codes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ss_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnss_value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property u_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnu_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property u_tantoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnu_tanto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RALBETO_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRALBETO_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WEB_KBNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWEB_KBN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property name_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property name_codesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname_codes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property quant_rColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnquant_r
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property un_code_rColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnun_code_r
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As msdataKindRow
            Get
                Return CType(Me.Rows(index),msdataKindRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event msdataKindRowChanging As msdataKindRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event msdataKindRowChanged As msdataKindRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event msdataKindRowDeleting As msdataKindRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event msdataKindRowDeleted As msdataKindRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddmsdataKindRow(ByVal row As msdataKindRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddmsdataKindRow( _
                    ByVal key_num As Integer,  _
                    ByVal row_num As Integer,  _
                    ByVal kind_code As Integer,  _
                    ByVal m10_m_kbn As Short,  _
                    ByVal m10_mkind_code As Integer,  _
                    ByVal quant As Decimal,  _
                    ByVal un_code As Integer,  _
                    ByVal sh_code As Integer,  _
                    ByVal co_code As Integer,  _
                    ByVal yk_kbn As Boolean,  _
                    ByVal s_code As Integer,  _
                    ByVal sj_code As Integer,  _
                    ByVal kind_codes As Integer,  _
                    ByVal sh_codes As Integer,  _
                    ByVal co_codes As Integer,  _
                    ByVal ss_value As Decimal,  _
                    ByVal u_date As System.DateTime,  _
                    ByVal u_tanto As Integer,  _
                    ByVal RALBETO_ID As Integer,  _
                    ByVal WEB_KBN As Short,  _
                    ByVal name_code As Integer,  _
                    ByVal name_codes As Integer,  _
                    ByVal quant_r As Decimal,  _
                    ByVal un_code_r As Integer) As msdataKindRow
            Dim rowmsdataKindRow As msdataKindRow = CType(Me.NewRow,msdataKindRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, key_num, row_num, kind_code, m10_m_kbn, m10_mkind_code, quant, un_code, sh_code, co_code, yk_kbn, s_code, sj_code, kind_codes, sh_codes, co_codes, ss_value, u_date, u_tanto, RALBETO_ID, WEB_KBN, name_code, name_codes, quant_r, un_code_r}
            rowmsdataKindRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowmsdataKindRow)
            Return rowmsdataKindRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByauto_num(ByVal auto_num As Integer) As msdataKindRow
            Return CType(Me.Rows.Find(New Object() {auto_num}),msdataKindRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As msdataKindDataTable = CType(MyBase.Clone,msdataKindDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New msdataKindDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnauto_num = MyBase.Columns("auto_num")
            Me.columnkey_num = MyBase.Columns("key_num")
            Me.columnrow_num = MyBase.Columns("row_num")
            Me.columnkind_code = MyBase.Columns("kind_code")
            Me.columnm10_m_kbn = MyBase.Columns("m10_m_kbn")
            Me.columnm10_mkind_code = MyBase.Columns("m10_mkind_code")
            Me.columnquant = MyBase.Columns("quant")
            Me.columnun_code = MyBase.Columns("un_code")
            Me.columnsh_code = MyBase.Columns("sh_code")
            Me.columnco_code = MyBase.Columns("co_code")
            Me.columnyk_kbn = MyBase.Columns("yk_kbn")
            Me.columns_code = MyBase.Columns("s_code")
            Me.columnsj_code = MyBase.Columns("sj_code")
            Me.columnkind_codes = MyBase.Columns("kind_codes")
            Me.columnsh_codes = MyBase.Columns("sh_codes")
            Me.columnco_codes = MyBase.Columns("co_codes")
            Me.columnss_value = MyBase.Columns("ss_value")
            Me.columnu_date = MyBase.Columns("u_date")
            Me.columnu_tanto = MyBase.Columns("u_tanto")
            Me.columnRALBETO_ID = MyBase.Columns("RALBETO_ID")
            Me.columnWEB_KBN = MyBase.Columns("WEB_KBN")
            Me.columnname_code = MyBase.Columns("name_code")
            Me.columnname_codes = MyBase.Columns("name_codes")
            Me.columnquant_r = MyBase.Columns("quant_r")
            Me.columnun_code_r = MyBase.Columns("un_code_r")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnauto_num = New Global.System.Data.DataColumn("auto_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnauto_num)
            Me.columnkey_num = New Global.System.Data.DataColumn("key_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkey_num)
            Me.columnrow_num = New Global.System.Data.DataColumn("row_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrow_num)
            Me.columnkind_code = New Global.System.Data.DataColumn("kind_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkind_code)
            Me.columnm10_m_kbn = New Global.System.Data.DataColumn("m10_m_kbn", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm10_m_kbn)
            Me.columnm10_mkind_code = New Global.System.Data.DataColumn("m10_mkind_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm10_mkind_code)
            Me.columnquant = New Global.System.Data.DataColumn("quant", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquant)
            Me.columnun_code = New Global.System.Data.DataColumn("un_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnun_code)
            Me.columnsh_code = New Global.System.Data.DataColumn("sh_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsh_code)
            Me.columnco_code = New Global.System.Data.DataColumn("co_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnco_code)
            Me.columnyk_kbn = New Global.System.Data.DataColumn("yk_kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyk_kbn)
            Me.columns_code = New Global.System.Data.DataColumn("s_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_code)
            Me.columnsj_code = New Global.System.Data.DataColumn("sj_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsj_code)
            Me.columnkind_codes = New Global.System.Data.DataColumn("kind_codes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkind_codes)
            Me.columnsh_codes = New Global.System.Data.DataColumn("sh_codes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsh_codes)
            Me.columnco_codes = New Global.System.Data.DataColumn("co_codes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnco_codes)
            Me.columnss_value = New Global.System.Data.DataColumn("ss_value", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnss_value)
            Me.columnu_date = New Global.System.Data.DataColumn("u_date", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnu_date)
            Me.columnu_tanto = New Global.System.Data.DataColumn("u_tanto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnu_tanto)
            Me.columnRALBETO_ID = New Global.System.Data.DataColumn("RALBETO_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRALBETO_ID)
            Me.columnWEB_KBN = New Global.System.Data.DataColumn("WEB_KBN", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_KBN)
            Me.columnname_code = New Global.System.Data.DataColumn("name_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname_code)
            Me.columnname_codes = New Global.System.Data.DataColumn("name_codes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname_codes)
            Me.columnquant_r = New Global.System.Data.DataColumn("quant_r", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquant_r)
            Me.columnun_code_r = New Global.System.Data.DataColumn("un_code_r", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnun_code_r)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnauto_num}, true))
            Me.columnauto_num.AutoIncrement = true
            Me.columnauto_num.AutoIncrementSeed = -1
            Me.columnauto_num.AutoIncrementStep = -1
            Me.columnauto_num.AllowDBNull = false
            Me.columnauto_num.ReadOnly = true
            Me.columnauto_num.Unique = true
            Me.columnkey_num.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewmsdataKindRow() As msdataKindRow
            Return CType(Me.NewRow,msdataKindRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New msdataKindRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(msdataKindRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.msdataKindRowChangedEvent) Is Nothing) Then
                RaiseEvent msdataKindRowChanged(Me, New msdataKindRowChangeEvent(CType(e.Row,msdataKindRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.msdataKindRowChangingEvent) Is Nothing) Then
                RaiseEvent msdataKindRowChanging(Me, New msdataKindRowChangeEvent(CType(e.Row,msdataKindRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.msdataKindRowDeletedEvent) Is Nothing) Then
                RaiseEvent msdataKindRowDeleted(Me, New msdataKindRowChangeEvent(CType(e.Row,msdataKindRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.msdataKindRowDeletingEvent) Is Nothing) Then
                RaiseEvent msdataKindRowDeleting(Me, New msdataKindRowChangeEvent(CType(e.Row,msdataKindRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovemsdataKindRow(ByVal row As msdataKindRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
