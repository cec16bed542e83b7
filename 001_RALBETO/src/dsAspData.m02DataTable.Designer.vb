Option Strict Off
Option Explicit On

Partial Public Class dsAspData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class m02DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tantoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntanto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property yakushokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnyakushoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sekininshaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsekininsha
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
        Public ReadOnly Property s_itakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_itaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property e_itakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columne_itaku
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
        Public ReadOnly Property RALBETO_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRALBETO_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EDI_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDI_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EDI_PASSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDI_PASS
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EDI_TOPENPASSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDI_TOPENPASS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EDI_SOPENPASSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDI_SOPENPASS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property comp_fukaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomp_fuka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property name_webColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname_web
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property adr1_webColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadr1_web
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property adr2_webColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadr2_web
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As m02Row
            Get
                Return CType(Me.Rows(index),m02Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addm02Row(ByVal row As m02Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addm02Row( _
                    ByVal h_code As Integer,  _
                    ByVal j_code As Integer,  _
                    ByVal kana As String,  _
                    ByVal name As String,  _
                    ByVal y_no As String,  _
                    ByVal adr1 As String,  _
                    ByVal adr2 As String,  _
                    ByVal tel As String,  _
                    ByVal fax As String,  _
                    ByVal shozoku As String,  _
                    ByVal shimei As String,  _
                    ByVal usename_code1 As Integer,  _
                    ByVal usename_code2 As Integer,  _
                    ByVal usename_code3 As Integer,  _
                    ByVal ctrt_kind As Short,  _
                    ByVal ctrt_no As String,  _
                    ByVal kctrt_date As Date,  _
                    ByVal hctrt_date As Date,  _
                    ByVal gcode As String,  _
                    ByVal tanto As String,  _
                    ByVal yakushoku As String,  _
                    ByVal sekininsha As String,  _
                    ByVal area_code As Integer,  _
                    ByVal hyouji_kbn As Boolean,  _
                    ByVal DM_prn As Short,  _
                    ByVal s_itaku As Date,  _
                    ByVal e_itaku As Date,  _
                    ByVal learn_cnt As Integer,  _
                    ByVal u_date As Date,  _
                    ByVal u_tanto As Integer,  _
                    ByVal RALBETO_ID As Integer,  _
                    ByVal EDI_NO As String,  _
                    ByVal EDI_PASS As String,  _
                    ByVal EDI_FLG As Boolean,  _
                    ByVal EDI_MAIL As String,  _
                    ByVal WEB_KBN As Short,  _
                    ByVal EDI_TOPENPASS As String,  _
                    ByVal EDI_SOPENPASS As String,  _
                    ByVal comp_fuka As Boolean,  _
                    ByVal name_web As String,  _
                    ByVal adr1_web As String,  _
                    ByVal adr2_web As String) As m02Row
            Dim rowm02Row As m02Row = CType(Me.NewRow,m02Row)
            Dim columnValuesArray() As Object = New Object() {h_code, j_code, kana, name, y_no, adr1, adr2, tel, fax, shozoku, shimei, usename_code1, usename_code2, usename_code3, ctrt_kind, ctrt_no, kctrt_date, hctrt_date, gcode, tanto, yakushoku, sekininsha, area_code, hyouji_kbn, DM_prn, s_itaku, e_itaku, learn_cnt, u_date, u_tanto, RALBETO_ID, EDI_NO, EDI_PASS, EDI_FLG, EDI_MAIL, WEB_KBN, EDI_TOPENPASS, EDI_SOPENPASS, comp_fuka, name_web, adr1_web, adr2_web}
            rowm02Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowm02Row)
            Return rowm02Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByh_codej_code(ByVal h_code As Integer, ByVal j_code As Integer) As m02Row
            Return CType(Me.Rows.Find(New Object() {h_code, j_code}),m02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As m02DataTable = CType(MyBase.Clone,m02DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New m02DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnh_code = MyBase.Columns("h_code")
            Me.columnj_code = MyBase.Columns("j_code")
            Me.columnkana = MyBase.Columns("kana")
            Me.columnname = MyBase.Columns("name")
            Me.columny_no = MyBase.Columns("y_no")
            Me.columnadr1 = MyBase.Columns("adr1")
            Me.columnadr2 = MyBase.Columns("adr2")
            Me.columntel = MyBase.Columns("tel")
            Me.columnfax = MyBase.Columns("fax")
            Me.columnshozoku = MyBase.Columns("shozoku")
            Me.columnshimei = MyBase.Columns("shimei")
            Me.columnusename_code1 = MyBase.Columns("usename_code1")
            Me.columnusename_code2 = MyBase.Columns("usename_code2")
            Me.columnusename_code3 = MyBase.Columns("usename_code3")
            Me.columnctrt_kind = MyBase.Columns("ctrt_kind")
            Me.columnctrt_no = MyBase.Columns("ctrt_no")
            Me.columnkctrt_date = MyBase.Columns("kctrt_date")
            Me.columnhctrt_date = MyBase.Columns("hctrt_date")
            Me.columngcode = MyBase.Columns("gcode")
            Me.columntanto = MyBase.Columns("tanto")
            Me.columnyakushoku = MyBase.Columns("yakushoku")
            Me.columnsekininsha = MyBase.Columns("sekininsha")
            Me.columnarea_code = MyBase.Columns("area_code")
            Me.columnhyouji_kbn = MyBase.Columns("hyouji_kbn")
            Me.columnDM_prn = MyBase.Columns("DM_prn")
            Me.columns_itaku = MyBase.Columns("s_itaku")
            Me.columne_itaku = MyBase.Columns("e_itaku")
            Me.columnlearn_cnt = MyBase.Columns("learn_cnt")
            Me.columnu_date = MyBase.Columns("u_date")
            Me.columnu_tanto = MyBase.Columns("u_tanto")
            Me.columnRALBETO_ID = MyBase.Columns("RALBETO_ID")
            Me.columnEDI_NO = MyBase.Columns("EDI_NO")
            Me.columnEDI_PASS = MyBase.Columns("EDI_PASS")
            Me.columnEDI_FLG = MyBase.Columns("EDI_FLG")
            Me.columnEDI_MAIL = MyBase.Columns("EDI_MAIL")
            Me.columnWEB_KBN = MyBase.Columns("WEB_KBN")
            Me.columnEDI_TOPENPASS = MyBase.Columns("EDI_TOPENPASS")
            Me.columnEDI_SOPENPASS = MyBase.Columns("EDI_SOPENPASS")
            Me.columncomp_fuka = MyBase.Columns("comp_fuka")
            Me.columnname_web = MyBase.Columns("name_web")
            Me.columnadr1_web = MyBase.Columns("adr1_web")
            Me.columnadr2_web = MyBase.Columns("adr2_web")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnh_code = New Global.System.Data.DataColumn("h_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh_code)
            Me.columnj_code = New Global.System.Data.DataColumn("j_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnj_code)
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
            Me.columnshozoku = New Global.System.Data.DataColumn("shozoku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshozoku)
            Me.columnshimei = New Global.System.Data.DataColumn("shimei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshimei)
            Me.columnusename_code1 = New Global.System.Data.DataColumn("usename_code1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusename_code1)
            Me.columnusename_code2 = New Global.System.Data.DataColumn("usename_code2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusename_code2)
            Me.columnusename_code3 = New Global.System.Data.DataColumn("usename_code3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusename_code3)
            Me.columnctrt_kind = New Global.System.Data.DataColumn("ctrt_kind", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnctrt_kind)
            Me.columnctrt_no = New Global.System.Data.DataColumn("ctrt_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnctrt_no)
            Me.columnkctrt_date = New Global.System.Data.DataColumn("kctrt_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkctrt_date)
            Me.columnhctrt_date = New Global.System.Data.DataColumn("hctrt_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhctrt_date)
            Me.columngcode = New Global.System.Data.DataColumn("gcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngcode)
            Me.columntanto = New Global.System.Data.DataColumn("tanto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntanto)
            Me.columnyakushoku = New Global.System.Data.DataColumn("yakushoku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyakushoku)
            Me.columnsekininsha = New Global.System.Data.DataColumn("sekininsha", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsekininsha)
            Me.columnarea_code = New Global.System.Data.DataColumn("area_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarea_code)
            Me.columnhyouji_kbn = New Global.System.Data.DataColumn("hyouji_kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhyouji_kbn)
            Me.columnDM_prn = New Global.System.Data.DataColumn("DM_prn", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDM_prn)
            Me.columns_itaku = New Global.System.Data.DataColumn("s_itaku", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_itaku)
            Me.columne_itaku = New Global.System.Data.DataColumn("e_itaku", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne_itaku)
            Me.columnlearn_cnt = New Global.System.Data.DataColumn("learn_cnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlearn_cnt)
            Me.columnu_date = New Global.System.Data.DataColumn("u_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnu_date)
            Me.columnu_tanto = New Global.System.Data.DataColumn("u_tanto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnu_tanto)
            Me.columnRALBETO_ID = New Global.System.Data.DataColumn("RALBETO_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRALBETO_ID)
            Me.columnEDI_NO = New Global.System.Data.DataColumn("EDI_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDI_NO)
            Me.columnEDI_PASS = New Global.System.Data.DataColumn("EDI_PASS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDI_PASS)
            Me.columnEDI_FLG = New Global.System.Data.DataColumn("EDI_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDI_FLG)
            Me.columnEDI_MAIL = New Global.System.Data.DataColumn("EDI_MAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDI_MAIL)
            Me.columnWEB_KBN = New Global.System.Data.DataColumn("WEB_KBN", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_KBN)
            Me.columnEDI_TOPENPASS = New Global.System.Data.DataColumn("EDI_TOPENPASS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDI_TOPENPASS)
            Me.columnEDI_SOPENPASS = New Global.System.Data.DataColumn("EDI_SOPENPASS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDI_SOPENPASS)
            Me.columncomp_fuka = New Global.System.Data.DataColumn("comp_fuka", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomp_fuka)
            Me.columnname_web = New Global.System.Data.DataColumn("name_web", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname_web)
            Me.columnadr1_web = New Global.System.Data.DataColumn("adr1_web", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadr1_web)
            Me.columnadr2_web = New Global.System.Data.DataColumn("adr2_web", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadr2_web)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnh_code, Me.columnj_code}, true))
            Me.columnh_code.AllowDBNull = false
            Me.columnj_code.AllowDBNull = false
            Me.columnkana.MaxLength = 20
            Me.columnname.MaxLength = 64
            Me.columny_no.MaxLength = 8
            Me.columnadr1.MaxLength = 58
            Me.columnadr2.MaxLength = 58
            Me.columntel.MaxLength = 14
            Me.columnfax.MaxLength = 14
            Me.columnshozoku.MaxLength = 48
            Me.columnshimei.MaxLength = 48
            Me.columnctrt_no.MaxLength = 28
            Me.columngcode.MaxLength = 15
            Me.columntanto.MaxLength = 60
            Me.columnyakushoku.MaxLength = 40
            Me.columnsekininsha.MaxLength = 60
            Me.columnEDI_NO.MaxLength = 10
            Me.columnEDI_PASS.MaxLength = 10
            Me.columnEDI_MAIL.MaxLength = 50
            Me.columnEDI_TOPENPASS.MaxLength = 10
            Me.columnEDI_SOPENPASS.MaxLength = 10
            Me.columnname_web.MaxLength = 128
            Me.columnadr1_web.MaxLength = 128
            Me.columnadr2_web.MaxLength = 128
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newm02Row() As m02Row
            Return CType(Me.NewRow,m02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New m02Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(m02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.m02RowChangedEvent) Is Nothing) Then
                RaiseEvent m02RowChanged(Me, New m02RowChangeEvent(CType(e.Row,m02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.m02RowChangingEvent) Is Nothing) Then
                RaiseEvent m02RowChanging(Me, New m02RowChangeEvent(CType(e.Row,m02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.m02RowDeletedEvent) Is Nothing) Then
                RaiseEvent m02RowDeleted(Me, New m02RowChangeEvent(CType(e.Row,m02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.m02RowDeletingEvent) Is Nothing) Then
                RaiseEvent m02RowDeleting(Me, New m02RowChangeEvent(CType(e.Row,m02Row), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
