Partial Public Class dsAspData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Cn_kaisyaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S_CODE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.S_CODEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 'S_CODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.S_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property settle_mon() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.settle_monColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 'settle_mon' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.settle_monColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property us_kbn() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.us_kbnColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 'us_kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.us_kbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property zei_uni() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.zei_uniColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 'zei_uni' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.zei_uniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tax_cal() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.tax_calColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 'tax_cal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.tax_calColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property hasu() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.hasuColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 'hasu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.hasuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property seikyu_shimebi() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.seikyu_shimebiColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 'seikyu_shimebi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.seikyu_shimebiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kaisyu_code() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.kaisyu_codeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 'kaisyu_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.kaisyu_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kaisyu_date() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.kaisyu_dateColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 'kaisyu_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.kaisyu_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property zei_uni_shiire() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.zei_uni_shiireColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 'zei_uni_shiire' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.zei_uni_shiireColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tax_cal_shiire() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.tax_cal_shiireColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 'tax_cal_shiire' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.tax_cal_shiireColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property hasu_shiire() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.hasu_shiireColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 'hasu_shiire' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.hasu_shiireColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property payment_shimebi() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.payment_shimebiColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 'payment_shimebi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.payment_shimebiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property payment_code() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.payment_codeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 'payment_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.payment_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property payment_date() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.payment_dateColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 'payment_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.payment_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dt_stock_sta() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.dt_stock_staColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 'dt_stock_sta' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.dt_stock_staColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property logo_bill() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.logo_billColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 'logo_bill' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.logo_billColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property logo_deliver() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.logo_deliverColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 'logo_deliver' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.logo_deliverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.user_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 'user_id' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.user_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_pass() As String
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.s_passColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 's_pass' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.s_passColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property h_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.h_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 'h_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.h_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property h_codes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.h_codesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 'h_codes' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.h_codesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property logo_estim() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.logo_estimColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 'logo_estim' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.logo_estimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property logo_stamp() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.logo_stampColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 'logo_stamp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.logo_stampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property y_honor_ur() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.y_honor_urColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 'y_honor_ur' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.y_honor_urColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property y_honor_sh() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.y_honor_shColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 'y_honor_sh' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.y_honor_shColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property logo_scale() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.logo_scaleColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 'logo_scale' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.logo_scaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property logo_receipt() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.logo_receiptColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 'logo_receipt' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.logo_receiptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property logo_payment() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.logo_paymentColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 'logo_payment' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.logo_paymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property logo_invoice() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.logo_invoiceColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 'logo_invoice' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.logo_invoiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t2_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.t2_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 't2_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.t2_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t3_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.t3_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 't3_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.t3_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s2_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.s2_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 's2_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.s2_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s3_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCn_kaisya.s3_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Cn_kaisya' にある列 's3_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCn_kaisya.s3_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tableCn_kaisya.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnameNull()
            Me(Me.tableCn_kaisya.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isy_noNull() As Boolean
            Return Me.IsNull(Me.tableCn_kaisya.y_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sety_noNull()
            Me(Me.tableCn_kaisya.y_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isadr1Null() As Boolean
            Return Me.IsNull(Me.tableCn_kaisya.adr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setadr1Null()
            Me(Me.tableCn_kaisya.adr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isadr2Null() As Boolean
            Return Me.IsNull(Me.tableCn_kaisya.adr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setadr2Null()
            Me(Me.tableCn_kaisya.adr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstelNull() As Boolean
            Return Me.IsNull(Me.tableCn_kaisya.telColumn)
        End Function
        
    End Class
    
End Class
