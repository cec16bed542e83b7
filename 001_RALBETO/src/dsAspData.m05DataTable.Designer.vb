Option Strict Off
Option Explicit On

Partial Public Class dsAspData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class m05DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columns_code As Global.System.Data.DataColumn
        
        Private columnkana As Global.System.Data.DataColumn
        
        Private columnname As Global.System.Data.DataColumn
        
        Private columny_no As Global.System.Data.DataColumn
        
        Private columnadr1 As Global.System.Data.DataColumn
        
        Private columnadr2 As Global.System.Data.DataColumn
        
        Private columntel As Global.System.Data.DataColumn
        
        Private columnfax As Global.System.Data.DataColumn
        
        Private columnm06_no As Global.System.Data.DataColumn
        
        Private columnusename_code1 As Global.System.Data.DataColumn
        
        Private columnusename_code2 As Global.System.Data.DataColumn
        
        Private columnusename_code3 As Global.System.Data.DataColumn
        
        Private columndaihyousha As Global.System.Data.DataColumn
        
        Private columnarea_code As Global.System.Data.DataColumn
        
        Private columnjisha_kbn As Global.System.Data.DataColumn
        
        Private columnemani_code As Global.System.Data.DataColumn
        
        Private columndcnv_code As Global.System.Data.DataColumn
        
        Private columnhyouji_kbn As Global.System.Data.DataColumn
        
        Private columnDM_prn As Global.System.Data.DataColumn
        
        Private columnmoney As Global.System.Data.DataColumn
        
        Private columnmoney1 As Global.System.Data.DataColumn
        
        Private columnmoney2 As Global.System.Data.DataColumn
        
        Private columnmoney3 As Global.System.Data.DataColumn
        
        Private columnspare1 As Global.System.Data.DataColumn
        
        Private columnspare2 As Global.System.Data.DataColumn
        
        Private columnspare3 As Global.System.Data.DataColumn
        
        Private columnsync_type As Global.System.Data.DataColumn
        
        Private columnsync_code As Global.System.Data.DataColumn
        
        Private columnsync_number As Global.System.Data.DataColumn
        
        Private columnshiro_number As Global.System.Data.DataColumn
        
        Private columnlearn_cnt As Global.System.Data.DataColumn
        
        Private columnu_date As Global.System.Data.DataColumn
        
        Private columnu_tanto As Global.System.Data.DataColumn
        
        Private columnPASSWORD As Global.System.Data.DataColumn
        
        Private columnRALBETO_ID As Global.System.Data.DataColumn
        
        Private columnEDI_FLG As Global.System.Data.DataColumn
        
        Private columnEDI_MAIL As Global.System.Data.DataColumn
        
        Private columnWEB_KBN As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event m05RowChanging As m05RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event m05RowChanged As m05RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event m05RowDeleting As m05RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event m05RowDeleted As m05RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property y_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columny_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property adr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnadr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property adr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnadr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property telColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property faxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m06_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm06_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property usename_code1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnusename_code1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property usename_code2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnusename_code2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property usename_code3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnusename_code3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property daihyoushaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndaihyousha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property area_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarea_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jisha_kbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjisha_kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property emani_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemani_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dcnv_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndcnv_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property hyouji_kbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhyouji_kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DM_prnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDM_prn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property moneyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmoney
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property money1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmoney1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property money2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmoney2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property money3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmoney3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property spare1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnspare1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property spare2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnspare2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property spare3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnspare3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sync_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsync_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sync_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsync_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sync_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsync_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property shiro_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshiro_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property learn_cntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlearn_cnt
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
        Public ReadOnly Property PASSWORDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPASSWORD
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
        Public ReadOnly Property EDI_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDI_FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EDI_MAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDI_MAIL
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As m05Row
            Get
                Return CType(Me.Rows(index),m05Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addm05Row(ByVal row As m05Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addm05Row( _
                    ByVal s_code As Integer,  _
                    ByVal kana As String,  _
                    ByVal name As String,  _
                    ByVal y_no As String,  _
                    ByVal adr1 As String,  _
                    ByVal adr2 As String,  _
                    ByVal tel As String,  _
                    ByVal fax As String,  _
                    ByVal m06_no As Integer,  _
                    ByVal usename_code1 As Integer,  _
                    ByVal usename_code2 As Integer,  _
                    ByVal usename_code3 As Integer,  _
                    ByVal daihyousha As String,  _
                    ByVal area_code As Integer,  _
                    ByVal jisha_kbn As Integer,  _
                    ByVal emani_code As Decimal,  _
                    ByVal dcnv_code As Decimal,  _
                    ByVal hyouji_kbn As Boolean,  _
                    ByVal DM_prn As Short,  _
                    ByVal money As Decimal,  _
                    ByVal money1 As Decimal,  _
                    ByVal money2 As Decimal,  _
                    ByVal money3 As Decimal,  _
                    ByVal spare1 As String,  _
                    ByVal spare2 As String,  _
                    ByVal spare3 As String,  _
                    ByVal sync_type As Boolean,  _
                    ByVal sync_code As Integer,  _
                    ByVal sync_number As Integer,  _
                    ByVal shiro_number As Integer,  _
                    ByVal learn_cnt As Integer,  _
                    ByVal u_date As Date,  _
                    ByVal u_tanto As Integer,  _
                    ByVal PASSWORD As String,  _
                    ByVal RALBETO_ID As Integer,  _
                    ByVal EDI_FLG As Boolean,  _
                    ByVal EDI_MAIL As String,  _
                    ByVal WEB_KBN As Short) As m05Row
            Dim rowm05Row As m05Row = CType(Me.NewRow,m05Row)
            Dim columnValuesArray() As Object = New Object() {s_code, kana, name, y_no, adr1, adr2, tel, fax, m06_no, usename_code1, usename_code2, usename_code3, daihyousha, area_code, jisha_kbn, emani_code, dcnv_code, hyouji_kbn, DM_prn, money, money1, money2, money3, spare1, spare2, spare3, sync_type, sync_code, sync_number, shiro_number, learn_cnt, u_date, u_tanto, PASSWORD, RALBETO_ID, EDI_FLG, EDI_MAIL, WEB_KBN}
            rowm05Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowm05Row)
            Return rowm05Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBys_code(ByVal s_code As Integer) As m05Row
            Return CType(Me.Rows.Find(New Object() {s_code}),m05Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As m05DataTable = CType(MyBase.Clone,m05DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New m05DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columns_code = MyBase.Columns("s_code")
            Me.columnkana = MyBase.Columns("kana")
            Me.columnname = MyBase.Columns("name")
            Me.columny_no = MyBase.Columns("y_no")
            Me.columnadr1 = MyBase.Columns("adr1")
            Me.columnadr2 = MyBase.Columns("adr2")
            Me.columntel = MyBase.Columns("tel")
            Me.columnfax = MyBase.Columns("fax")
            Me.columnm06_no = MyBase.Columns("m06_no")
            Me.columnusename_code1 = MyBase.Columns("usename_code1")
            Me.columnusename_code2 = MyBase.Columns("usename_code2")
            Me.columnusename_code3 = MyBase.Columns("usename_code3")
            Me.columndaihyousha = MyBase.Columns("daihyousha")
            Me.columnarea_code = MyBase.Columns("area_code")
            Me.columnjisha_kbn = MyBase.Columns("jisha_kbn")
            Me.columnemani_code = MyBase.Columns("emani_code")
            Me.columndcnv_code = MyBase.Columns("dcnv_code")
            Me.columnhyouji_kbn = MyBase.Columns("hyouji_kbn")
            Me.columnDM_prn = MyBase.Columns("DM_prn")
            Me.columnmoney = MyBase.Columns("money")
            Me.columnmoney1 = MyBase.Columns("money1")
            Me.columnmoney2 = MyBase.Columns("money2")
            Me.columnmoney3 = MyBase.Columns("money3")
            Me.columnspare1 = MyBase.Columns("spare1")
            Me.columnspare2 = MyBase.Columns("spare2")
            Me.columnspare3 = MyBase.Columns("spare3")
            Me.columnsync_type = MyBase.Columns("sync_type")
            Me.columnsync_code = MyBase.Columns("sync_code")
            Me.columnsync_number = MyBase.Columns("sync_number")
            Me.columnshiro_number = MyBase.Columns("shiro_number")
            Me.columnlearn_cnt = MyBase.Columns("learn_cnt")
            Me.columnu_date = MyBase.Columns("u_date")
            Me.columnu_tanto = MyBase.Columns("u_tanto")
            Me.columnPASSWORD = MyBase.Columns("PASSWORD")
            Me.columnRALBETO_ID = MyBase.Columns("RALBETO_ID")
            Me.columnEDI_FLG = MyBase.Columns("EDI_FLG")
            Me.columnEDI_MAIL = MyBase.Columns("EDI_MAIL")
            Me.columnWEB_KBN = MyBase.Columns("WEB_KBN")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columns_code = New Global.System.Data.DataColumn("s_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_code)
            Me.columnkana = New Global.System.Data.DataColumn("kana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkana)
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname)
            Me.columny_no = New Global.System.Data.DataColumn("y_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columny_no)
            Me.columnadr1 = New Global.System.Data.DataColumn("adr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadr1)
            Me.columnadr2 = New Global.System.Data.DataColumn("adr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadr2)
            Me.columntel = New Global.System.Data.DataColumn("tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntel)
            Me.columnfax = New Global.System.Data.DataColumn("fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfax)
            Me.columnm06_no = New Global.System.Data.DataColumn("m06_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm06_no)
            Me.columnusename_code1 = New Global.System.Data.DataColumn("usename_code1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusename_code1)
            Me.columnusename_code2 = New Global.System.Data.DataColumn("usename_code2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusename_code2)
            Me.columnusename_code3 = New Global.System.Data.DataColumn("usename_code3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusename_code3)
            Me.columndaihyousha = New Global.System.Data.DataColumn("daihyousha", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndaihyousha)
            Me.columnarea_code = New Global.System.Data.DataColumn("area_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarea_code)
            Me.columnjisha_kbn = New Global.System.Data.DataColumn("jisha_kbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjisha_kbn)
            Me.columnemani_code = New Global.System.Data.DataColumn("emani_code", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemani_code)
            Me.columndcnv_code = New Global.System.Data.DataColumn("dcnv_code", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndcnv_code)
            Me.columnhyouji_kbn = New Global.System.Data.DataColumn("hyouji_kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhyouji_kbn)
            Me.columnDM_prn = New Global.System.Data.DataColumn("DM_prn", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDM_prn)
            Me.columnmoney = New Global.System.Data.DataColumn("money", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmoney)
            Me.columnmoney1 = New Global.System.Data.DataColumn("money1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmoney1)
            Me.columnmoney2 = New Global.System.Data.DataColumn("money2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmoney2)
            Me.columnmoney3 = New Global.System.Data.DataColumn("money3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmoney3)
            Me.columnspare1 = New Global.System.Data.DataColumn("spare1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspare1)
            Me.columnspare2 = New Global.System.Data.DataColumn("spare2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspare2)
            Me.columnspare3 = New Global.System.Data.DataColumn("spare3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspare3)
            Me.columnsync_type = New Global.System.Data.DataColumn("sync_type", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsync_type)
            Me.columnsync_code = New Global.System.Data.DataColumn("sync_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsync_code)
            Me.columnsync_number = New Global.System.Data.DataColumn("sync_number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsync_number)
            Me.columnshiro_number = New Global.System.Data.DataColumn("shiro_number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshiro_number)
            Me.columnlearn_cnt = New Global.System.Data.DataColumn("learn_cnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlearn_cnt)
            Me.columnu_date = New Global.System.Data.DataColumn("u_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnu_date)
            Me.columnu_tanto = New Global.System.Data.DataColumn("u_tanto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnu_tanto)
            Me.columnPASSWORD = New Global.System.Data.DataColumn("PASSWORD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPASSWORD)
            Me.columnRALBETO_ID = New Global.System.Data.DataColumn("RALBETO_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRALBETO_ID)
            Me.columnEDI_FLG = New Global.System.Data.DataColumn("EDI_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDI_FLG)
            Me.columnEDI_MAIL = New Global.System.Data.DataColumn("EDI_MAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDI_MAIL)
            Me.columnWEB_KBN = New Global.System.Data.DataColumn("WEB_KBN", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_KBN)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columns_code}, true))
            Me.columns_code.AllowDBNull = false
            Me.columns_code.Unique = true
            Me.columnkana.MaxLength = 20
            Me.columnname.MaxLength = 64
            Me.columny_no.MaxLength = 8
            Me.columnadr1.MaxLength = 58
            Me.columnadr2.MaxLength = 58
            Me.columntel.MaxLength = 14
            Me.columnfax.MaxLength = 14
            Me.columndaihyousha.MaxLength = 40
            Me.columnspare1.MaxLength = 50
            Me.columnspare2.MaxLength = 50
            Me.columnspare3.MaxLength = 50
            Me.columnPASSWORD.MaxLength = 20
            Me.columnEDI_MAIL.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newm05Row() As m05Row
            Return CType(Me.NewRow,m05Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New m05Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(m05Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.m05RowChangedEvent) Is Nothing) Then
                RaiseEvent m05RowChanged(Me, New m05RowChangeEvent(CType(e.Row,m05Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.m05RowChangingEvent) Is Nothing) Then
                RaiseEvent m05RowChanging(Me, New m05RowChangeEvent(CType(e.Row,m05Row), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
