Option Strict Off
Option Explicit On

Partial Public Class dsAspTable
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtPrintManiExRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtPrintManiEx As dtPrintManiExDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m_no() As Long
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.m_noColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 'm_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.m_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property h_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.h_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 'h_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.h_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property j_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.j_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 'j_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.j_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property shimei() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.shimeiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 'shimei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.shimeiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kind_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.kind_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 'kind_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.kind_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property name_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.name_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 'name_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.name_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property quant() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.quantColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 'quant' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.quantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property un_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.un_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 'un_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.un_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property co_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.co_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 'co_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.co_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sh_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.sh_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 'sh_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.sh_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.s_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 's_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.s_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sj_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.sj_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 'sj_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.sj_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.s_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 's_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.s_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_tanto() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.s_tantoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 's_tanto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.s_tantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ss_scode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.ss_scodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 'ss_scode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.ss_scodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ss_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.ss_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 'ss_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.ss_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property final_trader() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.final_traderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 'final_trader' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.final_traderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property h_quant() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.h_quantColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 'h_quant' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.h_quantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property h_un_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.h_un_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 'h_un_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.h_un_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_quant() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.s_quantColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 's_quant' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.s_quantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_un_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.s_un_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 's_un_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.s_un_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t1_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.t1_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 't1_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.t1_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t1_tanto() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.t1_tantoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 't1_tanto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.t1_tantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t1_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.t1_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 't1_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.t1_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t1_quant() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.t1_quantColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 't1_quant' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.t1_quantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t1_un_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.t1_un_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 't1_un_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.t1_un_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t2_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.t2_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 't2_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.t2_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t2_tanto() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.t2_tantoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 't2_tanto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.t2_tantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t2_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.t2_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 't2_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.t2_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t2_quant() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.t2_quantColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 't2_quant' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.t2_quantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t2_un_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.t2_un_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 't2_un_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.t2_un_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t3_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.t3_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 't3_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.t3_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t3_tanto() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.t3_tantoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 't3_tanto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.t3_tantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t3_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.t3_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 't3_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.t3_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t3_quant() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.t3_quantColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 't3_quant' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.t3_quantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t3_un_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.t3_un_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 't3_un_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.t3_un_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property t4_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtPrintManiEx.t4_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintManiEx' にある列 't4_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPrintManiEx.t4_codeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
