Option Strict Off
Option Explicit On

Partial Public Class dsAspData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class msdataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sets_com_bikouNull()
            Me(Me.tablemsdata.s_com_bikouColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdai_himo_patternNull() As Boolean
            Return Me.IsNull(Me.tablemsdata.dai_himo_patternColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdai_himo_patternNull()
            Me(Me.tablemsdata.dai_himo_patternColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsreportNull() As Boolean
            Return Me.IsNull(Me.tablemsdata.reportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetreportNull()
            Me(Me.tablemsdata.reportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ist1_codeNull() As Boolean
            Return Me.IsNull(Me.tablemsdata.t1_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sett1_codeNull()
            Me(Me.tablemsdata.t1_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ist2_codeNull() As Boolean
            Return Me.IsNull(Me.tablemsdata.t2_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sett2_codeNull()
            Me(Me.tablemsdata.t2_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ist3_codeNull() As Boolean
            Return Me.IsNull(Me.tablemsdata.t3_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sett3_codeNull()
            Me(Me.tablemsdata.t3_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ist4_codeNull() As Boolean
            Return Me.IsNull(Me.tablemsdata.t4_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sett4_codeNull()
            Me(Me.tablemsdata.t4_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ist5_codeNull() As Boolean
            Return Me.IsNull(Me.tablemsdata.t5_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sett5_codeNull()
            Me(Me.tablemsdata.t5_codeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MsdataJoinMsdataunRow
        Inherits Global.System.Data.DataRow
        
        Private tableMsdataJoinMsdataun As MsdataJoinMsdataunDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMsdataJoinMsdataun = CType(Me.Table,MsdataJoinMsdataunDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property key_num() As Integer
            Get
                Return CType(Me(Me.tableMsdataJoinMsdataun.key_numColumn),Integer)
            End Get
            Set
                Me(Me.tableMsdataJoinMsdataun.key_numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kukan() As Integer
            Get
                Return CType(Me(Me.tableMsdataJoinMsdataun.kukanColumn),Integer)
            End Get
            Set
                Me(Me.tableMsdataJoinMsdataun.kukanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMsdataJoinMsdataun.t_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsdataJoinMsdataun' にある列 't_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsdataJoinMsdataun.t_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_l_no() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMsdataJoinMsdataun.t_l_noColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsdataJoinMsdataun' にある列 't_l_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsdataJoinMsdataun.t_l_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_l_noto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMsdataJoinMsdataun.t_l_notoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsdataJoinMsdataun' にある列 't_l_noto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsdataJoinMsdataun.t_l_notoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tn_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMsdataJoinMsdataun.tn_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsdataJoinMsdataun' にある列 'tn_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsdataJoinMsdataun.tn_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tp_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMsdataJoinMsdataun.tp_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsdataJoinMsdataun' にある列 'tp_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsdataJoinMsdataun.tp_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_tanto() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsdataJoinMsdataun.t_tantoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsdataJoinMsdataun' にある列 't_tanto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsdataJoinMsdataun.t_tantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMsdataJoinMsdataun.t_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsdataJoinMsdataun' にある列 't_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsdataJoinMsdataun.t_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_yuka() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMsdataJoinMsdataun.t_yukaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsdataJoinMsdataun' にある列 't_yuka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsdataJoinMsdataun.t_yukaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_yuka_un_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMsdataJoinMsdataun.t_yuka_un_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsdataJoinMsdataun' にある列 't_yuka_un_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsdataJoinMsdataun.t_yuka_un_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tj_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMsdataJoinMsdataun.tj_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsdataJoinMsdataun' にある列 'tj_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsdataJoinMsdataun.tj_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property b_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMsdataJoinMsdataun.b_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsdataJoinMsdataun' にある列 'b_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsdataJoinMsdataun.b_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_sha_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMsdataJoinMsdataun.t_sha_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsdataJoinMsdataun' にある列 't_sha_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsdataJoinMsdataun.t_sha_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_sharyou() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsdataJoinMsdataun.t_sharyouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsdataJoinMsdataun' にある列 't_sharyou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsdataJoinMsdataun.t_sharyouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T_shasyu() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsdataJoinMsdataun.T_shasyuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsdataJoinMsdataun' にある列 'T_shasyu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsdataJoinMsdataun.T_shasyuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_t_kbn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMsdataJoinMsdataun.t_t_kbnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsdataJoinMsdataun' にある列 't_t_kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsdataJoinMsdataun.t_t_kbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_yuka_kbn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMsdataJoinMsdataun.t_yuka_kbnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsdataJoinMsdataun' にある列 't_yuka_kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsdataJoinMsdataun.t_yuka_kbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tp_l_no() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMsdataJoinMsdataun.tp_l_noColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsdataJoinMsdataun' にある列 'tp_l_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsdataJoinMsdataun.tp_l_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_quant() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMsdataJoinMsdataun.t_quantColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsdataJoinMsdataun' にある列 't_quant' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsdataJoinMsdataun.t_quantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_un_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMsdataJoinMsdataun.t_un_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsdataJoinMsdataun' にある列 't_un_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsdataJoinMsdataun.t_un_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_com_bikou() As String
            Get
                Try 
                    Return CType(Me(Me.tableMsdataJoinMsdataun.t_com_bikouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsdataJoinMsdataun' にある列 't_com_bikou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsdataJoinMsdataun.t_com_bikouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property u_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMsdataJoinMsdataun.u_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsdataJoinMsdataun' にある列 'u_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsdataJoinMsdataun.u_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property u_tanto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMsdataJoinMsdataun.u_tantoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsdataJoinMsdataun' にある列 'u_tanto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsdataJoinMsdataun.u_tantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m_no() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMsdataJoinMsdataun.m_noColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsdataJoinMsdataun' にある列 'm_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsdataJoinMsdataun.m_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property style() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMsdataJoinMsdataun.styleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsdataJoinMsdataun' にある列 'style' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsdataJoinMsdataun.styleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lock_kbn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMsdataJoinMsdataun.lock_kbnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsdataJoinMsdataun' にある列 'lock_kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsdataJoinMsdataun.lock_kbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lock_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMsdataJoinMsdataun.lock_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsdataJoinMsdataun' にある列 'lock_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsdataJoinMsdataun.lock_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dairi() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMsdataJoinMsdataun.dairiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'MsdataJoinMsdataun' にある列 'dairi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMsdataJoinMsdataun.dairiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ist_codeNull() As Boolean
            Return Me.IsNull(Me.tableMsdataJoinMsdataun.t_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sett_codeNull()
            Me(Me.tableMsdataJoinMsdataun.t_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ist_l_noNull() As Boolean
            Return Me.IsNull(Me.tableMsdataJoinMsdataun.t_l_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sett_l_noNull()
            Me(Me.tableMsdataJoinMsdataun.t_l_noColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
