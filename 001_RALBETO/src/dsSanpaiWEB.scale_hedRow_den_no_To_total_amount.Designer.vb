Option Strict Off
Option Explicit On

Partial Public Class dsSanpaiWEB
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Union_m01_m03_m06Row
        Inherits Global.System.Data.DataRow
        
        Private tableUnion_m01_m03_m06 As Union_m01_m03_m06DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethts_nameNull()
            Me(Me.tableUnion_m01_m03_m06.hts_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isedi_noNull() As Boolean
            Return Me.IsNull(Me.tableUnion_m01_m03_m06.edi_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setedi_noNull()
            Me(Me.tableUnion_m01_m03_m06.edi_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isedi_passNull() As Boolean
            Return Me.IsNull(Me.tableUnion_m01_m03_m06.edi_passColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setedi_passNull()
            Me(Me.tableUnion_m01_m03_m06.edi_passColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class scale_hedRow
        Inherits Global.System.Data.DataRow
        
        Private tablescale_hed As scale_hedDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablescale_hed = CType(Me.Table,scale_hedDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property den_no() As Integer
            Get
                Return CType(Me(Me.tablescale_hed.den_noColumn),Integer)
            End Get
            Set
                Me(Me.tablescale_hed.den_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property place_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.place_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'place_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.place_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property scale_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.scale_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'scale_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.scale_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sta_time() As Date
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.sta_timeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'sta_time' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.sta_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property end_time() As Date
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.end_timeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'end_time' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.end_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property scale_times() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.scale_timesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'scale_times' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.scale_timesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property den_kbn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.den_kbnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'den_kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.den_kbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mani_number() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.mani_numberColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'mani_number' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.mani_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property car_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.car_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'car_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.car_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property car_kind() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.car_kindColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'car_kind' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.car_kindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property car_kbn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.car_kbnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'car_kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.car_kbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.p_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'p_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.p_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property car_code_text() As String
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.car_code_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'car_code_text' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.car_code_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property car_kind_text() As String
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.car_kind_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'car_kind_text' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.car_kind_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_code_text() As String
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.p_code_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'p_code_text' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.p_code_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kc_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.kc_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'kc_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.kc_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kcj_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.kcj_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'kcj_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.kcj_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ih_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.ih_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'ih_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.ih_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ihj_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.ihj_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'ihj_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.ihj_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property it_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.it_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'it_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.it_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property is_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.is_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'is_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.is_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property isj_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.isj_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'isj_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.isj_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property g_weight() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.g_weightColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'g_weight' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.g_weightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property e_weight() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.e_weightColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'e_weight' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.e_weightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property a_weight() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.a_weightColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'a_weight' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.a_weightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n_weight() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.n_weightColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'n_weight' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.n_weightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_weight() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.s_weightColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 's_weight' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.s_weightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m3_suryo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.m3_suryoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'm3_suryo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.m3_suryoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property memo() As String
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.memoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'memo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.memoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sync_ichiro() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.sync_ichiroColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'sync_ichiro' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.sync_ichiroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sync_king() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.sync_kingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'sync_king' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.sync_kingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sync_ichiro_num() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.sync_ichiro_numColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'sync_ichiro_num' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.sync_ichiro_numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sync_king_num() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.sync_king_numColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'sync_king_num' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.sync_king_numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kc_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.kc_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'kc_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.kc_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kcj_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.kcj_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'kcj_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.kcj_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property total_amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablescale_hed.total_amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'scale_hed' にある列 'total_amount' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablescale_hed.total_amountColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
