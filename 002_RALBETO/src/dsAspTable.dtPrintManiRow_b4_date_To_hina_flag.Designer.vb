Option Strict Off
Option Explicit On

Partial Public Class dsAspTable
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtPrintManiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property b4_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.b4_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'b4_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.b4_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property b6_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.b6_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'b6_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.b6_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c2_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.c2_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'c2_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.c2_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c2_kbn() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.c2_kbnColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'c2_kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.c2_kbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property d_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.d_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'd_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.d_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property e_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.e_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'e_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.e_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property printout() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.printoutColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'printout' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.printoutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_dispclass() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t_dispclassColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't_dispclass' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t_dispclassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_dispclass() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.s_dispclassColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 's_dispclass' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.s_dispclassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jizenkyogi() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.jizenkyogiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'jizenkyogi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.jizenkyogiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kei_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.kei_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'kei_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.kei_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kei_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.kei_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'kei_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.kei_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_t2_kbn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t_t2_kbnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't_t2_kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t_t2_kbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_sha_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t_sha_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't_sha_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t_sha_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_sharyou() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t_sharyouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't_sharyou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t_sharyouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_shasyu() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t_shasyuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't_shasyu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t_shasyuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t2_t3_kbn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t2_t3_kbnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't2_t3_kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t2_t3_kbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t2_sha_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t2_sha_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't2_sha_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t2_sha_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t2_sharyou() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t2_sharyouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't2_sharyou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t2_sharyouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t2_shasyu() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t2_shasyuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't2_shasyu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t2_shasyuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_yuka_kbn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t_yuka_kbnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't_yuka_kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t_yuka_kbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t3_sha_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t3_sha_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't3_sha_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t3_sha_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t3_sharyou() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t3_sharyouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't3_sharyou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t3_sharyouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t3_shasyu() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t3_shasyuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't3_shasyu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t3_shasyuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property syum1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.syum1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'syum1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.syum1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property syum2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.syum2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'syum2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.syum2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property notdisp() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.notdispColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'notdisp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.notdispColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property style() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.styleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'style' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.styleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property last_s_note() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.last_s_noteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'last_s_note' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.last_s_noteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ss_snote() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.ss_snoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'ss_snote' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.ss_snoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property uselast_s_note() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.uselast_s_noteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'uselast_s_note' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.uselast_s_noteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property usess_snote() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.usess_snoteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'usess_snote' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.usess_snoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property note_com1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.note_com1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'note_com1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.note_com1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sn_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.sn_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'sn_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.sn_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sn2_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.sn2_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'sn2_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.sn2_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sf_code() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.sf_codeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'sf_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.sf_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property hina_flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.hina_flagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'hina_flag' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.hina_flagColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
