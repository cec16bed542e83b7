Partial Public Class dsAspData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class msdataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property note_com1() As String
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.note_com1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'note_com1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.note_com1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sn_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.sn_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'sn_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.sn_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sn2_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.sn2_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'sn2_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.sn2_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sf_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.sf_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'sf_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.sf_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property hina_flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.hina_flagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'hina_flag' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.hina_flagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property u_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.u_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'u_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.u_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property u_tanto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.u_tantoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'u_tanto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.u_tantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property king_num() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.king_numColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'king_num' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.king_numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property king_sync() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.king_syncColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'king_sync' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.king_syncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sync_number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.sync_numberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'sync_number' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.sync_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property shiro_number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.shiro_numberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'shiro_number' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.shiro_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ss_tanto() As String
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.ss_tantoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'ss_tanto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.ss_tantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ralbeto_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.ralbeto_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'ralbeto_id' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.ralbeto_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property web_kbn() As Short
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.web_kbnColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'web_kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.web_kbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dairi() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.dairiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'dairi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.dairiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property final_kbn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.final_kbnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'final_kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.final_kbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property final_trader() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.final_traderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'final_trader' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.final_traderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property h_quant() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.h_quantColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'h_quant' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.h_quantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property h_un_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.h_un_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'h_un_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.h_un_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_quant() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.s_quantColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 's_quant' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.s_quantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_un_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.s_un_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 's_un_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.s_un_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property final_co_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.final_co_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'final_co_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.final_co_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property final_sh_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.final_sh_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'final_sh_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.final_sh_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lock_kbn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.lock_kbnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'lock_kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.lock_kbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property com_number1() As String
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.com_number1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'com_number1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.com_number1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property com_number2() As String
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.com_number2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'com_number2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.com_number2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property com_number3() As String
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.com_number3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'com_number3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.com_number3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property com_bikou1() As String
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.com_bikou1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'com_bikou1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.com_bikou1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property com_bikou2() As String
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.com_bikou2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'com_bikou2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.com_bikou2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property com_bikou3() As String
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.com_bikou3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'com_bikou3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.com_bikou3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property com_bikou4() As String
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.com_bikou4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'com_bikou4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.com_bikou4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property com_bikou5() As String
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.com_bikou5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'com_bikou5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.com_bikou5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lock_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.lock_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'lock_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.lock_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m01mail() As String
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.m01mailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'm01mail' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.m01mailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sp_l_no() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.sp_l_noColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'sp_l_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.sp_l_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property himo_bikou() As String
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.himo_bikouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'himo_bikou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.himo_bikouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_com_bikou() As String
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.s_com_bikouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 's_com_bikou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.s_com_bikouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dai_himo_pattern() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.dai_himo_patternColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'dai_himo_pattern' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.dai_himo_patternColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property report() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemsdata.reportColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'msdata' にある列 'report' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablemsdata.reportColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
