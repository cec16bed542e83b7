Option Strict Off
Option Explicit On

Partial Public Class dsAspData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Cn_kaisyaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncnst As Global.System.Data.DataColumn
        
        Private columnname As Global.System.Data.DataColumn
        
        Private columny_no As Global.System.Data.DataColumn
        
        Private columnadr1 As Global.System.Data.DataColumn
        
        Private columnadr2 As Global.System.Data.DataColumn
        
        Private columntel As Global.System.Data.DataColumn
        
        Private columnfax As Global.System.Data.DataColumn
        
        Private columnuk_kbn As Global.System.Data.DataColumn
        
        Private columnji_shimebi As Global.System.Data.DataColumn
        
        Private columnin_s_date As Global.System.Data.DataColumn
        
        Private columnin_e_date As Global.System.Data.DataColumn
        
        Private columnin_ss_date As Global.System.Data.DataColumn
        
        Private columnin_es_date As Global.System.Data.DataColumn
        
        Private columnin_sk_date As Global.System.Data.DataColumn
        
        Private columnseikyu_name As Global.System.Data.DataColumn
        
        Private columnu_date As Global.System.Data.DataColumn
        
        Private columnu_tanto As Global.System.Data.DataColumn
        
        Private columnSEND_TANTO As Global.System.Data.DataColumn
        
        Private columnRALBETO_ID As Global.System.Data.DataColumn
        
        Private columnPASSWORD As Global.System.Data.DataColumn
        
        Private columnMAIL As Global.System.Data.DataColumn
        
        Private columnWEB_KBN As Global.System.Data.DataColumn
        
        Private columnT_CODE As Global.System.Data.DataColumn
        
        Private columnS_CODE As Global.System.Data.DataColumn
        
        Private columnsettle_mon As Global.System.Data.DataColumn
        
        Private columnus_kbn As Global.System.Data.DataColumn
        
        Private columnzei_uni As Global.System.Data.DataColumn
        
        Private columntax_cal As Global.System.Data.DataColumn
        
        Private columnhasu As Global.System.Data.DataColumn
        
        Private columnseikyu_shimebi As Global.System.Data.DataColumn
        
        Private columnkaisyu_code As Global.System.Data.DataColumn
        
        Private columnkaisyu_date As Global.System.Data.DataColumn
        
        Private columnzei_uni_shiire As Global.System.Data.DataColumn
        
        Private columntax_cal_shiire As Global.System.Data.DataColumn
        
        Private columnhasu_shiire As Global.System.Data.DataColumn
        
        Private columnpayment_shimebi As Global.System.Data.DataColumn
        
        Private columnpayment_code As Global.System.Data.DataColumn
        
        Private columnpayment_date As Global.System.Data.DataColumn
        
        Private columndt_stock_sta As Global.System.Data.DataColumn
        
        Private columnlogo_bill As Global.System.Data.DataColumn
        
        Private columnlogo_deliver As Global.System.Data.DataColumn
        
        Private columnuser_id As Global.System.Data.DataColumn
        
        Private columns_pass As Global.System.Data.DataColumn
        
        Private columnh_code As Global.System.Data.DataColumn
        
        Private columnh_codes As Global.System.Data.DataColumn
        
        Private columnlogo_estim As Global.System.Data.DataColumn
        
        Private columnlogo_stamp As Global.System.Data.DataColumn
        
        Private columny_honor_ur As Global.System.Data.DataColumn
        
        Private columny_honor_sh As Global.System.Data.DataColumn
        
        Private columnlogo_scale As Global.System.Data.DataColumn
        
        Private columnlogo_receipt As Global.System.Data.DataColumn
        
        Private columnlogo_payment As Global.System.Data.DataColumn
        
        Private columnlogo_invoice As Global.System.Data.DataColumn
        
        Private columnt2_code As Global.System.Data.DataColumn
        
        Private columnt3_code As Global.System.Data.DataColumn
        
        Private columns2_code As Global.System.Data.DataColumn
        
        Private columns3_code As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Cn_kaisyaRowChanging As Cn_kaisyaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Cn_kaisyaRowChanged As Cn_kaisyaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Cn_kaisyaRowDeleting As Cn_kaisyaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Cn_kaisyaRowDeleted As Cn_kaisyaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kaisyu_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkaisyu_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property zei_uni_shiireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzei_uni_shiire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tax_cal_shiireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntax_cal_shiire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property hasu_shiireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhasu_shiire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property payment_shimebiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpayment_shimebi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property payment_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpayment_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property payment_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpayment_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dt_stock_staColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndt_stock_sta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property logo_billColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlogo_bill
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property logo_deliverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlogo_deliver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property user_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_passColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_pass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property h_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnh_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property h_codesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnh_codes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property logo_estimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlogo_estim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property logo_stampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlogo_stamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property y_honor_urColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columny_honor_ur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property y_honor_shColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columny_honor_sh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property logo_scaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlogo_scale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property logo_receiptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlogo_receipt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property logo_paymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlogo_payment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property logo_invoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlogo_invoice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property t2_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnt2_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property t3_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnt3_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s2_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns2_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s3_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns3_code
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Cn_kaisyaRow
            Get
                Return CType(Me.Rows(index),Cn_kaisyaRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCn_kaisyaRow(ByVal row As Cn_kaisyaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCn_kaisyaRow( _
                    ByVal cnst As Integer,  _
                    ByVal name As String,  _
                    ByVal y_no As String,  _
                    ByVal adr1 As String,  _
                    ByVal adr2 As String,  _
                    ByVal tel As String,  _
                    ByVal fax As String,  _
                    ByVal uk_kbn As Short,  _
                    ByVal ji_shimebi As Integer,  _
                    ByVal in_s_date As Date,  _
                    ByVal in_e_date As Date,  _
                    ByVal in_ss_date As Date,  _
                    ByVal in_es_date As Date,  _
                    ByVal in_sk_date As Date,  _
                    ByVal seikyu_name As String,  _
                    ByVal u_date As Date,  _
                    ByVal u_tanto As Integer,  _
                    ByVal SEND_TANTO As String,  _
                    ByVal RALBETO_ID As Integer,  _
                    ByVal PASSWORD As String,  _
                    ByVal MAIL As String,  _
                    ByVal WEB_KBN As Short,  _
                    ByVal T_CODE As Integer,  _
                    ByVal S_CODE As Integer,  _
                    ByVal settle_mon As Short,  _
                    ByVal us_kbn As Short,  _
                    ByVal zei_uni As Short,  _
                    ByVal tax_cal As Short,  _
                    ByVal hasu As Short,  _
                    ByVal seikyu_shimebi As Short,  _
                    ByVal kaisyu_code As Short,  _
                    ByVal kaisyu_date As Short,  _
                    ByVal zei_uni_shiire As Short,  _
                    ByVal tax_cal_shiire As Short,  _
                    ByVal hasu_shiire As Short,  _
                    ByVal payment_shimebi As Short,  _
                    ByVal payment_code As Short,  _
                    ByVal payment_date As Short,  _
                    ByVal dt_stock_sta As Date,  _
                    ByVal logo_bill As Short,  _
                    ByVal logo_deliver As Short,  _
                    ByVal user_id As Integer,  _
                    ByVal s_pass As String,  _
                    ByVal h_code As Integer,  _
                    ByVal h_codes As Integer,  _
                    ByVal logo_estim As Short,  _
                    ByVal logo_stamp As Short,  _
                    ByVal y_honor_ur As Byte,  _
                    ByVal y_honor_sh As Byte,  _
                    ByVal logo_scale As Short,  _
                    ByVal logo_receipt As Short,  _
                    ByVal logo_payment As Short,  _
                    ByVal logo_invoice As Short,  _
                    ByVal t2_code As Integer,  _
                    ByVal t3_code As Integer,  _
                    ByVal s2_code As Integer,  _
                    ByVal s3_code As Integer) As Cn_kaisyaRow
            Dim rowCn_kaisyaRow As Cn_kaisyaRow = CType(Me.NewRow,Cn_kaisyaRow)
            Dim columnValuesArray() As Object = New Object() {cnst, name, y_no, adr1, adr2, tel, fax, uk_kbn, ji_shimebi, in_s_date, in_e_date, in_ss_date, in_es_date, in_sk_date, seikyu_name, u_date, u_tanto, SEND_TANTO, RALBETO_ID, PASSWORD, MAIL, WEB_KBN, T_CODE, S_CODE, settle_mon, us_kbn, zei_uni, tax_cal, hasu, seikyu_shimebi, kaisyu_code, kaisyu_date, zei_uni_shiire, tax_cal_shiire, hasu_shiire, payment_shimebi, payment_code, payment_date, dt_stock_sta, logo_bill, logo_deliver, user_id, s_pass, h_code, h_codes, logo_estim, logo_stamp, y_honor_ur, y_honor_sh, logo_scale, logo_receipt, logo_payment, logo_invoice, t2_code, t3_code, s2_code, s3_code}
            rowCn_kaisyaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCn_kaisyaRow)
            Return rowCn_kaisyaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBycnst(ByVal cnst As Integer) As Cn_kaisyaRow
            Return CType(Me.Rows.Find(New Object() {cnst}),Cn_kaisyaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Cn_kaisyaDataTable = CType(MyBase.Clone,Cn_kaisyaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Cn_kaisyaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncnst = MyBase.Columns("cnst")
            Me.columnname = MyBase.Columns("name")
            Me.columny_no = MyBase.Columns("y_no")
            Me.columnadr1 = MyBase.Columns("adr1")
            Me.columnadr2 = MyBase.Columns("adr2")
            Me.columntel = MyBase.Columns("tel")
            Me.columnfax = MyBase.Columns("fax")
            Me.columnuk_kbn = MyBase.Columns("uk_kbn")
            Me.columnji_shimebi = MyBase.Columns("ji_shimebi")
            Me.columnin_s_date = MyBase.Columns("in_s_date")
            Me.columnin_e_date = MyBase.Columns("in_e_date")
            Me.columnin_ss_date = MyBase.Columns("in_ss_date")
            Me.columnin_es_date = MyBase.Columns("in_es_date")
            Me.columnin_sk_date = MyBase.Columns("in_sk_date")
            Me.columnseikyu_name = MyBase.Columns("seikyu_name")
            Me.columnu_date = MyBase.Columns("u_date")
            Me.columnu_tanto = MyBase.Columns("u_tanto")
            Me.columnSEND_TANTO = MyBase.Columns("SEND_TANTO")
            Me.columnRALBETO_ID = MyBase.Columns("RALBETO_ID")
            Me.columnPASSWORD = MyBase.Columns("PASSWORD")
            Me.columnMAIL = MyBase.Columns("MAIL")
            Me.columnWEB_KBN = MyBase.Columns("WEB_KBN")
            Me.columnT_CODE = MyBase.Columns("T_CODE")
            Me.columnS_CODE = MyBase.Columns("S_CODE")
            Me.columnsettle_mon = MyBase.Columns("settle_mon")
            Me.columnus_kbn = MyBase.Columns("us_kbn")
            Me.columnzei_uni = MyBase.Columns("zei_uni")
            Me.columntax_cal = MyBase.Columns("tax_cal")
            Me.columnhasu = MyBase.Columns("hasu")
            Me.columnseikyu_shimebi = MyBase.Columns("seikyu_shimebi")
            Me.columnkaisyu_code = MyBase.Columns("kaisyu_code")
            Me.columnkaisyu_date = MyBase.Columns("kaisyu_date")
            Me.columnzei_uni_shiire = MyBase.Columns("zei_uni_shiire")
            Me.columntax_cal_shiire = MyBase.Columns("tax_cal_shiire")
            Me.columnhasu_shiire = MyBase.Columns("hasu_shiire")
            Me.columnpayment_shimebi = MyBase.Columns("payment_shimebi")
            Me.columnpayment_code = MyBase.Columns("payment_code")
            Me.columnpayment_date = MyBase.Columns("payment_date")
            Me.columndt_stock_sta = MyBase.Columns("dt_stock_sta")
            Me.columnlogo_bill = MyBase.Columns("logo_bill")
            Me.columnlogo_deliver = MyBase.Columns("logo_deliver")
            Me.columnuser_id = MyBase.Columns("user_id")
            Me.columns_pass = MyBase.Columns("s_pass")
            Me.columnh_code = MyBase.Columns("h_code")
            Me.columnh_codes = MyBase.Columns("h_codes")
            Me.columnlogo_estim = MyBase.Columns("logo_estim")
            Me.columnlogo_stamp = MyBase.Columns("logo_stamp")
            Me.columny_honor_ur = MyBase.Columns("y_honor_ur")
            Me.columny_honor_sh = MyBase.Columns("y_honor_sh")
            Me.columnlogo_scale = MyBase.Columns("logo_scale")
            Me.columnlogo_receipt = MyBase.Columns("logo_receipt")
            Me.columnlogo_payment = MyBase.Columns("logo_payment")
            Me.columnlogo_invoice = MyBase.Columns("logo_invoice")
            Me.columnt2_code = MyBase.Columns("t2_code")
            Me.columnt3_code = MyBase.Columns("t3_code")
            Me.columns2_code = MyBase.Columns("s2_code")
            Me.columns3_code = MyBase.Columns("s3_code")
        End Sub
        
    End Class
    
End Class
