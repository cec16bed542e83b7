Partial Public Class dsSanpaiWEB
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtR18Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastDay() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.LastDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'LastDay' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.LastDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R02cnt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.R02cntColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'R02cnt' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.R02cntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R19cnt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.R19cntColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'R19cnt' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.R19cntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R04cnt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.R04cntColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'R04cnt' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.R04cntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R13cnt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.R13cntColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'R13cnt' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.R13cntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R05cnt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.R05cntColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'R05cnt' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.R05cntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R06cnt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.R06cntColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'R06cnt' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.R06cntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R08cnt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.R08cntColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'R08cnt' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.R08cntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R32cnt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.R32cntColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'R32cnt' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.R32cntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Other1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.Other1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Other1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.Other1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Other2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.Other2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Other2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.Other2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Other3() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.Other3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Other3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.Other3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ErrCnt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.ErrCntColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'ErrCnt' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.ErrCntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property web_KeyNum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.web_KeyNumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'web_KeyNum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.web_KeyNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property web_KindCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.web_KindCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'web_KindCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.web_KindCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property web_NameCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.web_NameCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'web_NameCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.web_NameCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property web_FgCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.web_FgCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'web_FgCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.web_FgCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property web_UnCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.web_UnCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'web_UnCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.web_UnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property web_CoCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.web_CoCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'web_CoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.web_CoCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property web_ShCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.web_ShCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'web_ShCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.web_ShCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property web_Ukbn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.web_UkbnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'web_Ukbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.web_UkbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property web_hUnCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.web_hUnCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'web_hUnCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.web_hUnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property web_sUnCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.web_sUnCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'web_sUnCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.web_sUnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property web_ShiroNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.web_ShiroNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'web_ShiroNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.web_ShiroNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property web_KingNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.web_KingNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'web_KingNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.web_KingNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property db_Hcode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.db_HcodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'db_Hcode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.db_HcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property db_Hname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.db_HnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'db_Hname' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.db_HnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property db_Jcode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.db_JcodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'db_Jcode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.db_JcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property db_Jname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.db_JnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'db_Jname' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.db_JnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property db_Scode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.db_ScodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'db_Scode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.db_ScodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property db_Sname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.db_SnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'db_Sname' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.db_SnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property db_SJcode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.db_SJcodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'db_SJcode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.db_SJcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property db_SJname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.db_SJnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'db_SJname' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.db_SJnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property db_ManiKbn() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.db_ManiKbnColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'db_ManiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.db_ManiKbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property db_ManiKbnName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.db_ManiKbnNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'db_ManiKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.db_ManiKbnNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property db_KindCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.db_KindCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'db_KindCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.db_KindCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property db_KindName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.db_KindNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'db_KindName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.db_KindNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property db_NameCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.db_NameCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'db_NameCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.db_NameCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
