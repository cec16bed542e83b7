Option Strict Off
Option Explicit On

Partial Public Class dsAspTable
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtPrintManiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_yuka() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t_yukaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't_yuka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t_yukaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_tuka_un_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t_tuka_un_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't_tuka_un_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t_tuka_un_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tj_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.tj_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'tj_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.tj_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.s_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 's_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.s_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_l_no() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.s_l_noColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 's_l_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.s_l_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_tanto() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.s_tantoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 's_tanto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.s_tantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.s_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 's_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.s_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sj_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.sj_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'sj_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.sj_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s2_tanto() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.s2_tantoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 's2_tanto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.s2_tantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ss_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.ss_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'ss_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.ss_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ss_poace() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.ss_poaceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'ss_poace' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.ss_poaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ss_scode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.ss_scodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'ss_scode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.ss_scodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ss_sjcode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.ss_sjcodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'ss_sjcode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.ss_sjcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ss_number() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.ss_numberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'ss_number' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.ss_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ctrl_note() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.ctrl_noteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'ctrl_note' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.ctrl_noteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t2_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t2_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't2_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t2_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t2_l_no() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t2_l_noColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't2_l_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t2_l_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t2_l_noto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t2_l_notoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't2_l_noto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t2_l_notoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tn2_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.tn2_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'tn2_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.tn2_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tp2_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.tp2_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'tp2_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.tp2_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t2_tanto() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t2_tantoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't2_tanto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t2_tantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t2_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t2_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't2_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t2_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t2_yuka() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t2_yukaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't2_yuka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t2_yukaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t2_tuka_un_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t2_tuka_un_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't2_tuka_un_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t2_tuka_un_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t2j_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t2j_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't2j_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t2j_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t3_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t3_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't3_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t3_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t3_l_no() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t3_l_noColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't3_l_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t3_l_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t3_l_noto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t3_l_notoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't3_l_noto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t3_l_notoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tn3_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.tn3_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'tn3_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.tn3_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tp3_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.tp3_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'tp3_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.tp3_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t3_tanto() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t3_tantoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't3_tanto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t3_tantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t3_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t3_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't3_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t3_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t3_yuka() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t3_yukaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't3_yuka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t3_yukaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t3_tuka_un_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t3_tuka_un_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't3_tuka_un_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t3_tuka_un_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t3j_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t3j_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't3j_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t3j_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property a_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.a_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'a_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.a_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property b2_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.b2_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'b2_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.b2_dateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
