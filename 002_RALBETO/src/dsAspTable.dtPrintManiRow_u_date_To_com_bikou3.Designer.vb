Option Strict Off
Option Explicit On

Partial Public Class dsAspTable
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtPrintManiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property u_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.u_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'u_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.u_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property u_tanto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.u_tantoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'u_tanto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.u_tantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property king_num() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.king_numColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'king_num' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.king_numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property king_sync() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.king_syncColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'king_sync' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.king_syncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sync_number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.sync_numberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'sync_number' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.sync_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property shiro_number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.shiro_numberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'shiro_number' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.shiro_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ss_tanto() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.ss_tantoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'ss_tanto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.ss_tantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ralbeto_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.ralbeto_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'ralbeto_id' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.ralbeto_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property web_kbn() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.web_kbnColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'web_kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.web_kbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property h_jwnet_kbn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.h_jwnet_kbnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'h_jwnet_kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.h_jwnet_kbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t_jwnet_kbn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t_jwnet_kbnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't_jwnet_kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t_jwnet_kbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_jwnet_kbn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.s_jwnet_kbnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 's_jwnet_kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.s_jwnet_kbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jwnet_argekbn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.jwnet_argekbnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'jwnet_argekbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.jwnet_argekbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jwnet_reservkbn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.jwnet_reservkbnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'jwnet_reservkbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.jwnet_reservkbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jwnet_errkbn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.jwnet_errkbnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'jwnet_errkbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.jwnet_errkbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property u_kbn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.u_kbnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'u_kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.u_kbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property yk_kbn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.yk_kbnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'yk_kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.yk_kbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property final_trader() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.final_traderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'final_trader' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.final_traderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property h_quant() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.h_quantColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'h_quant' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.h_quantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property h_un_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.h_un_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'h_un_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.h_un_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t1_quant() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t1_quantColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't1_quant' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t1_quantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t1_un_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t1_un_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't1_un_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t1_un_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t2_quant() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t2_quantColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't2_quant' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t2_quantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t2_un_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t2_un_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't2_un_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t2_un_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t3_quant() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t3_quantColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't3_quant' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t3_quantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t3_un_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.t3_un_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't3_un_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.t3_un_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_quant() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.s_quantColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 's_quant' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.s_quantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_un_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.s_un_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 's_un_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.s_un_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property final_co_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.final_co_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'final_co_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.final_co_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property final_sh_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.final_sh_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'final_sh_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.final_sh_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lock_kbn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.lock_kbnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'lock_kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.lock_kbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property com_number1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.com_number1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'com_number1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.com_number1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property com_number2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.com_number2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'com_number2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.com_number2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property com_number3() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.com_number3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'com_number3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.com_number3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property com_bikou1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.com_bikou1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'com_bikou1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.com_bikou1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property com_bikou2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.com_bikou2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'com_bikou2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.com_bikou2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property com_bikou3() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintMani.com_bikou3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'com_bikou3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintMani.com_bikou3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
