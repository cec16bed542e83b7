Option Strict Off
Option Explicit On

Partial Public Class dsAspData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class msdataRow
        Inherits Global.System.Data.DataRow
        
        Private tablemsdata As msdataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property name_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.name_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'name_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.name_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property quant() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.quantColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'quant' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.quantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property un_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.un_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'un_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.un_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fg_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.fg_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'fg_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.fg_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fg_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.fg_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'fg_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.fg_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property yb_code1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.yb_code1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'yb_code1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.yb_code1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property yb_name1() As String
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.yb_name1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'yb_name1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.yb_name1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property co_code1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.co_code1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'co_code1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.co_code1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sh_code1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.sh_code1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'sh_code1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.sh_code1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property midd_dis() As String
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.midd_disColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'midd_dis' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.midd_disColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property last_dis() As String
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.last_disColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'last_dis' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.last_disColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property last_s_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.last_s_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'last_s_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.last_s_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property last_sj_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.last_sj_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'last_sj_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.last_sj_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property last_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.last_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'last_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.last_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.s_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 's_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.s_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_l_no() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.s_l_noColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 's_l_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.s_l_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_tanto() As String
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.s_tantoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 's_tanto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.s_tantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.s_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 's_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.s_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sj_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.sj_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'sj_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.sj_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s2_tanto() As String
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.s2_tantoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 's2_tanto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.s2_tantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ss_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.ss_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'ss_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.ss_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ss_place() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.ss_placeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'ss_place' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.ss_placeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ss_scode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.ss_scodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'ss_scode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.ss_scodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ss_sjcode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.ss_sjcodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'ss_sjcode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.ss_sjcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ss_number() As String
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.ss_numberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'ss_number' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.ss_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ctrt_note() As String
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.ctrt_noteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'ctrt_note' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.ctrt_noteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property a_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.a_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'a_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.a_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property d_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.d_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'd_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.d_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property e_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.e_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'e_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.e_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property printout() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.printoutColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'printout' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.printoutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jizenkyogi() As String
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.jizenkyogiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'jizenkyogi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.jizenkyogiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kei_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.kei_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'kei_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.kei_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kei_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.kei_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'kei_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.kei_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property notdisp() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.notdispColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'notdisp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.notdispColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Style() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.StyleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'Style' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.StyleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property last_s_note() As String
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.last_s_noteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'last_s_note' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.last_s_noteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ss_snote() As String
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.ss_snoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'ss_snote' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.ss_snoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property useLast_s_note() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.useLast_s_noteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'useLast_s_note' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.useLast_s_noteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property useSs_snote() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.useSs_snoteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'useSs_snote' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.useSs_snoteColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
