Option Strict Off
Option Explicit On

Partial Public Class dsSanpaiWEB
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_urihedRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nou_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.nou_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'nou_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.nou_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.c_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'c_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.c_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.c_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'c_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.c_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property j_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.j_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'j_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.j_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property j_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.j_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'j_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.j_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property h_bikou() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.h_bikouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'h_bikou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.h_bikouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.t_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 't_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.t_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gyou_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.gyou_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'gyou_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.gyou_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property b_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.b_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'b_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.b_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property car_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.car_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'car_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.car_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property car_kind() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.car_kindColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'car_kind' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.car_kindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.p_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'p_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.p_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.p_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'p_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.p_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cash_kbn() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.cash_kbnColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'cash_kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.cash_kbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property seikyu_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.seikyu_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'seikyu_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.seikyu_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property shime_kbn() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.shime_kbnColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'shime_kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.shime_kbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_sum_money() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.s_sum_moneyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 's_sum_money' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.s_sum_moneyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sum_zei() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.sum_zeiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'sum_zei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.sum_zeiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sh_money() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.sh_moneyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'sh_money' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.sh_moneyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sh_tax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.sh_taxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'sh_tax' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.sh_taxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property key_num() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.key_numColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'key_num' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.key_numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mden_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.mden_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'mden_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.mden_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property torihiki_kbn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.torihiki_kbnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'torihiki_kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.torihiki_kbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sync_number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.sync_numberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'sync_number' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.sync_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property shiro_number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.shiro_numberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'shiro_number' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.shiro_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sync_maker() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.sync_makerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'sync_maker' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.sync_makerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property keiyaku_number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.keiyaku_numberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'keiyaku_number' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.keiyaku_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property keiyaku_ym() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.keiyaku_ymColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'keiyaku_ym' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.keiyaku_ymColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property car_number_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.car_number_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'car_number_text' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.car_number_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property car_kind_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.car_kind_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'car_kind_text' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.car_kind_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property u_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.u_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'u_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.u_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property u_tanto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.u_tantoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'u_tanto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.u_tantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property shiharai_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.shiharai_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'shiharai_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.shiharai_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property shime_kbn_shiharai() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.shime_kbn_shiharaiColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'shime_kbn_shiharai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.shime_kbn_shiharaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mani_number() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.mani_numberColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'mani_number' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.mani_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ih_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.ih_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'ih_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.ih_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ihj_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.ihj_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'ihj_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.ihj_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property it_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_urihed.it_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_urihed' にある列 'it_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_urihed.it_codeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
