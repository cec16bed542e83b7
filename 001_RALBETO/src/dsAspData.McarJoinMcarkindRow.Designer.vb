Option Strict Off
Option Explicit On

Partial Public Class dsAspData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class McarJoinMcarkindRow
        Inherits Global.System.Data.DataRow
        
        Private tableMcarJoinMcarkind As McarJoinMcarkindDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property car_place() As String
            Get
                Try 
                    Return CType(Me(Me.tableMcarJoinMcarkind.car_placeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'McarJoinMcarkind' にある列 'car_place' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMcarJoinMcarkind.car_placeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property car_kana() As String
            Get
                Try 
                    Return CType(Me(Me.tableMcarJoinMcarkind.car_kanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'McarJoinMcarkind' にある列 'car_kana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMcarJoinMcarkind.car_kanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property car_class() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMcarJoinMcarkind.car_classColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'McarJoinMcarkind' にある列 'car_class' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMcarJoinMcarkind.car_classColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property number_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableMcarJoinMcarkind.number_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'McarJoinMcarkind' にある列 'number_text' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMcarJoinMcarkind.number_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property car_kind() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMcarJoinMcarkind.car_kindColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'McarJoinMcarkind' にある列 'car_kind' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMcarJoinMcarkind.car_kindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMcarJoinMcarkind.p_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'McarJoinMcarkind' にある列 'p_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMcarJoinMcarkind.p_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMcarJoinMcarkind.c_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'McarJoinMcarkind' にある列 'c_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMcarJoinMcarkind.c_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property e_weight() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMcarJoinMcarkind.e_weightColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'McarJoinMcarkind' にある列 'e_weight' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMcarJoinMcarkind.e_weightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property car_kbn() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMcarJoinMcarkind.car_kbnColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'McarJoinMcarkind' にある列 'car_kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMcarJoinMcarkind.car_kbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property warning_flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMcarJoinMcarkind.warning_flagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'McarJoinMcarkind' にある列 'warning_flag' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMcarJoinMcarkind.warning_flagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property loadage() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMcarJoinMcarkind.loadageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'McarJoinMcarkind' にある列 'loadage' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMcarJoinMcarkind.loadageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property col_back() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMcarJoinMcarkind.col_backColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'McarJoinMcarkind' にある列 'col_back' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMcarJoinMcarkind.col_backColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_ketai() As String
            Get
                Try 
                    Return CType(Me(Me.tableMcarJoinMcarkind.s_ketaiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'McarJoinMcarkind' にある列 's_ketai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMcarJoinMcarkind.s_ketaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c_bumon() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMcarJoinMcarkind.c_bumonColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'McarJoinMcarkind' にある列 'c_bumon' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMcarJoinMcarkind.c_bumonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dt_inspect() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMcarJoinMcarkind.dt_inspectColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'McarJoinMcarkind' にある列 'dt_inspect' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMcarJoinMcarkind.dt_inspectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_maker() As String
            Get
                Try 
                    Return CType(Me(Me.tableMcarJoinMcarkind.s_makerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'McarJoinMcarkind' にある列 's_maker' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMcarJoinMcarkind.s_makerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableMcarJoinMcarkind.s_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'McarJoinMcarkind' にある列 's_type' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMcarJoinMcarkind.s_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_memo() As String
            Get
                Try 
                    Return CType(Me(Me.tableMcarJoinMcarkind.s_memoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'McarJoinMcarkind' にある列 's_memo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMcarJoinMcarkind.s_memoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n_carnum() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMcarJoinMcarkind.n_carnumColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'McarJoinMcarkind' にある列 'n_carnum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMcarJoinMcarkind.n_carnumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c_base() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMcarJoinMcarkind.c_baseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'McarJoinMcarkind' にある列 'c_base' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMcarJoinMcarkind.c_baseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n_num() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMcarJoinMcarkind.n_numColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'McarJoinMcarkind' にある列 'n_num' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMcarJoinMcarkind.n_numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isk_nameNull() As Boolean
            Return Me.IsNull(Me.tableMcarJoinMcarkind.k_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setk_nameNull()
            Me(Me.tableMcarJoinMcarkind.k_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Islearn_cntNull() As Boolean
            Return Me.IsNull(Me.tableMcarJoinMcarkind.learn_cntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setlearn_cntNull()
            Me(Me.tableMcarJoinMcarkind.learn_cntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isu_dateNull() As Boolean
            Return Me.IsNull(Me.tableMcarJoinMcarkind.u_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setu_dateNull()
            Me(Me.tableMcarJoinMcarkind.u_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isu_tantoNull() As Boolean
            Return Me.IsNull(Me.tableMcarJoinMcarkind.u_tantoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setu_tantoNull()
            Me(Me.tableMcarJoinMcarkind.u_tantoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRALBETO_IDNull() As Boolean
            Return Me.IsNull(Me.tableMcarJoinMcarkind.RALBETO_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRALBETO_IDNull()
            Me(Me.tableMcarJoinMcarkind.RALBETO_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWEB_KBNNull() As Boolean
            Return Me.IsNull(Me.tableMcarJoinMcarkind.WEB_KBNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWEB_KBNNull()
            Me(Me.tableMcarJoinMcarkind.WEB_KBNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isc_hanakoNull() As Boolean
            Return Me.IsNull(Me.tableMcarJoinMcarkind.c_hanakoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setc_hanakoNull()
            Me(Me.tableMcarJoinMcarkind.c_hanakoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isedi_kNull() As Boolean
            Return Me.IsNull(Me.tableMcarJoinMcarkind.edi_kColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setedi_kNull()
            Me(Me.tableMcarJoinMcarkind.edi_kColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isc_group_ckNull() As Boolean
            Return Me.IsNull(Me.tableMcarJoinMcarkind.c_group_ckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setc_group_ckNull()
            Me(Me.tableMcarJoinMcarkind.c_group_ckColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscar_numberNull() As Boolean
            Return Me.IsNull(Me.tableMcarJoinMcarkind.car_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcar_numberNull()
            Me(Me.tableMcarJoinMcarkind.car_numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscar_placeNull() As Boolean
            Return Me.IsNull(Me.tableMcarJoinMcarkind.car_placeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcar_placeNull()
            Me(Me.tableMcarJoinMcarkind.car_placeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscar_kanaNull() As Boolean
            Return Me.IsNull(Me.tableMcarJoinMcarkind.car_kanaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcar_kanaNull()
            Me(Me.tableMcarJoinMcarkind.car_kanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscar_classNull() As Boolean
            Return Me.IsNull(Me.tableMcarJoinMcarkind.car_classColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcar_classNull()
            Me(Me.tableMcarJoinMcarkind.car_classColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnumber_textNull() As Boolean
            Return Me.IsNull(Me.tableMcarJoinMcarkind.number_textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnumber_textNull()
            Me(Me.tableMcarJoinMcarkind.number_textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscar_kindNull() As Boolean
            Return Me.IsNull(Me.tableMcarJoinMcarkind.car_kindColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcar_kindNull()
            Me(Me.tableMcarJoinMcarkind.car_kindColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isp_codeNull() As Boolean
            Return Me.IsNull(Me.tableMcarJoinMcarkind.p_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setp_codeNull()
            Me(Me.tableMcarJoinMcarkind.p_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isc_codeNull() As Boolean
            Return Me.IsNull(Me.tableMcarJoinMcarkind.c_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setc_codeNull()
            Me(Me.tableMcarJoinMcarkind.c_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ise_weightNull() As Boolean
            Return Me.IsNull(Me.tableMcarJoinMcarkind.e_weightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sete_weightNull()
            Me(Me.tableMcarJoinMcarkind.e_weightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscar_kbnNull() As Boolean
            Return Me.IsNull(Me.tableMcarJoinMcarkind.car_kbnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcar_kbnNull()
            Me(Me.tableMcarJoinMcarkind.car_kbnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iswarning_flagNull() As Boolean
            Return Me.IsNull(Me.tableMcarJoinMcarkind.warning_flagColumn)
        End Function
        
    End Class
    
End Class
