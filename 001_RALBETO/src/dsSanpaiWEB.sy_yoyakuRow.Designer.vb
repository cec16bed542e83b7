Option Strict Off
Option Explicit On

Partial Public Class dsSanpaiWEB
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sy_yoyakuRow
        Inherits Global.System.Data.DataRow
        
        Private tablesy_yoyaku As sy_yoyakuDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property yoyaku_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesy_yoyaku.yoyaku_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sy_yoyaku' にある列 'yoyaku_id' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesy_yoyaku.yoyaku_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ralbeto_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesy_yoyaku.ralbeto_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sy_yoyaku' にある列 'ralbeto_id' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesy_yoyaku.ralbeto_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property key_num() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesy_yoyaku.key_numColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sy_yoyaku' にある列 'key_num' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesy_yoyaku.key_numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jwnet_kbn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesy_yoyaku.jwnet_kbnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sy_yoyaku' にある列 'jwnet_kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesy_yoyaku.jwnet_kbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jwnet_code() As String
            Get
                Try 
                    Return CType(Me(Me.tablesy_yoyaku.jwnet_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sy_yoyaku' にある列 'jwnet_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesy_yoyaku.jwnet_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property hts_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesy_yoyaku.hts_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sy_yoyaku' にある列 'hts_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesy_yoyaku.hts_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jwnet_complet() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesy_yoyaku.jwnet_completColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sy_yoyaku' にある列 'jwnet_complet' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesy_yoyaku.jwnet_completColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jwnet_mno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesy_yoyaku.jwnet_mnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sy_yoyaku' にある列 'jwnet_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesy_yoyaku.jwnet_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property yoyaku_kbn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesy_yoyaku.yoyaku_kbnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sy_yoyaku' にある列 'yoyaku_kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesy_yoyaku.yoyaku_kbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property reserv_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesy_yoyaku.reserv_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sy_yoyaku' にある列 'reserv_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesy_yoyaku.reserv_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jwnet_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesy_yoyaku.jwnet_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sy_yoyaku' にある列 'jwnet_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesy_yoyaku.jwnet_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jwnet_compkbn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesy_yoyaku.jwnet_compkbnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sy_yoyaku' にある列 'jwnet_compkbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesy_yoyaku.jwnet_compkbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property u_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesy_yoyaku.u_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sy_yoyaku' にある列 'u_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesy_yoyaku.u_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property notice() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesy_yoyaku.noticeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sy_yoyaku' にある列 'notice' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesy_yoyaku.noticeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kukan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesy_yoyaku.kukanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sy_yoyaku' にある列 'kukan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesy_yoyaku.kukanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property memo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesy_yoyaku.memoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sy_yoyaku' にある列 'memo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesy_yoyaku.memoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property asp_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesy_yoyaku.asp_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sy_yoyaku' にある列 'asp_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesy_yoyaku.asp_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isyoyaku_idNull() As Boolean
            Return Me.IsNull(Me.tablesy_yoyaku.yoyaku_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setyoyaku_idNull()
            Me(Me.tablesy_yoyaku.yoyaku_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issms_idNull() As Boolean
            Return Me.IsNull(Me.tablesy_yoyaku.ralbeto_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsms_idNull()
            Me(Me.tablesy_yoyaku.ralbeto_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iskey_numNull() As Boolean
            Return Me.IsNull(Me.tablesy_yoyaku.key_numColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setkey_numNull()
            Me(Me.tablesy_yoyaku.key_numColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isjwnet_kbnNull() As Boolean
            Return Me.IsNull(Me.tablesy_yoyaku.jwnet_kbnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setjwnet_kbnNull()
            Me(Me.tablesy_yoyaku.jwnet_kbnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isjwnet_codeNull() As Boolean
            Return Me.IsNull(Me.tablesy_yoyaku.jwnet_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setjwnet_codeNull()
            Me(Me.tablesy_yoyaku.jwnet_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishts_codeNull() As Boolean
            Return Me.IsNull(Me.tablesy_yoyaku.hts_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethts_codeNull()
            Me(Me.tablesy_yoyaku.hts_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isjwnet_completNull() As Boolean
            Return Me.IsNull(Me.tablesy_yoyaku.jwnet_completColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setjwnet_completNull()
            Me(Me.tablesy_yoyaku.jwnet_completColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isjwnet_mnoNull() As Boolean
            Return Me.IsNull(Me.tablesy_yoyaku.jwnet_mnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setjwnet_mnoNull()
            Me(Me.tablesy_yoyaku.jwnet_mnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isyoyaku_kbnNull() As Boolean
            Return Me.IsNull(Me.tablesy_yoyaku.yoyaku_kbnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setyoyaku_kbnNull()
            Me(Me.tablesy_yoyaku.yoyaku_kbnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isreserv_dateNull() As Boolean
            Return Me.IsNull(Me.tablesy_yoyaku.reserv_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setreserv_dateNull()
            Me(Me.tablesy_yoyaku.reserv_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isjwnet_dateNull() As Boolean
            Return Me.IsNull(Me.tablesy_yoyaku.jwnet_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setjwnet_dateNull()
            Me(Me.tablesy_yoyaku.jwnet_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isjwnet_compkbnNull() As Boolean
            Return Me.IsNull(Me.tablesy_yoyaku.jwnet_compkbnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setjwnet_compkbnNull()
            Me(Me.tablesy_yoyaku.jwnet_compkbnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isu_dateNull() As Boolean
            Return Me.IsNull(Me.tablesy_yoyaku.u_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setu_dateNull()
            Me(Me.tablesy_yoyaku.u_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnoticeNull() As Boolean
            Return Me.IsNull(Me.tablesy_yoyaku.noticeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnoticeNull()
            Me(Me.tablesy_yoyaku.noticeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IskukanNull() As Boolean
            Return Me.IsNull(Me.tablesy_yoyaku.kukanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetkukanNull()
            Me(Me.tablesy_yoyaku.kukanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmemoNull() As Boolean
            Return Me.IsNull(Me.tablesy_yoyaku.memoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmemoNull()
            Me(Me.tablesy_yoyaku.memoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isasp_dateNull() As Boolean
            Return Me.IsNull(Me.tablesy_yoyaku.asp_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setasp_dateNull()
            Me(Me.tablesy_yoyaku.asp_dateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _dtR16_17Row
        Inherits Global.System.Data.DataRow
        
        Private _tabledtR16_17 As _dtR16_17DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._tabledtR16_17 = CType(Me.Table,_dtR16_17DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutoNum() As Integer
            Get
                Return CType(Me(Me._tabledtR16_17.AutoNumColumn),Integer)
            End Get
            Set
                Me(Me._tabledtR16_17.AutoNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LayoutNo() As String
            Get
                Try 
                    Return CType(Me(Me._tabledtR16_17.LayoutNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR16-17' にある列 'LayoutNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tabledtR16_17.LayoutNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FuncNo() As Integer
            Get
                Try 
                    Return CType(Me(Me._tabledtR16_17.FuncNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR16-17' にある列 'FuncNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tabledtR16_17.FuncNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Comp() As Integer
            Get
                Try 
                    Return CType(Me(Me._tabledtR16_17.CompColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR16-17' にある列 'Comp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tabledtR16_17.CompColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property From() As String
            Get
                Try 
                    Return CType(Me(Me._tabledtR16_17.FromColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR16-17' にある列 'From' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tabledtR16_17.FromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _To() As String
            Get
                Try 
                    Return CType(Me(Me._tabledtR16_17.ToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR16-17' にある列 'To' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me._tabledtR16_17.ToColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
