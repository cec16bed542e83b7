Option Strict Off
Option Explicit On

Partial Public Class dsSanpaiWEB
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JwCsvRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EdiYb4() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.EdiYb4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'EdiYb4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.EdiYb4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EdiYb5() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.EdiYb5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'EdiYb5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.EdiYb5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EdiYb6() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.EdiYb6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'EdiYb6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.EdiYb6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tcode1() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.Tcode1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'Tcode1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.Tcode1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TRcode1() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.TRcode1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'TRcode1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.TRcode1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TUcode1() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.TUcode1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'TUcode1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.TUcode1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TSnumber1() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.TSnumber1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'TSnumber1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.TSnumber1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ttanto1() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.Ttanto1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'Ttanto1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.Ttanto1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TtoEdi1() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.TtoEdi1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'TtoEdi1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.TtoEdi1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TtoJno1() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.TtoJno1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'TtoJno1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.TtoJno1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tcode2() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.Tcode2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'Tcode2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.Tcode2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TRcode2() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.TRcode2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'TRcode2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.TRcode2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TUcode2() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.TUcode2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'TUcode2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.TUcode2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TSnumber2() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.TSnumber2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'TSnumber2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.TSnumber2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ttanto2() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.Ttanto2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'Ttanto2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.Ttanto2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TtoEdi2() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.TtoEdi2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'TtoEdi2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.TtoEdi2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TtoJno2() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.TtoJno2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'TtoJno2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.TtoJno2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tcode3() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.Tcode3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'Tcode3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.Tcode3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TRcode3() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.TRcode3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'TRcode3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.TRcode3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TUcode3() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.TUcode3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'TUcode3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.TUcode3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TSnumber3() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.TSnumber3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'TSnumber3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.TSnumber3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ttanto3() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.Ttanto3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'Ttanto3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.Ttanto3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TtoEdi3() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.TtoEdi3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'TtoEdi3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.TtoEdi3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TtoJno3() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.TtoJno3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'TtoJno3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.TtoJno3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tcode4() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.Tcode4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'Tcode4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.Tcode4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TRcode4() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.TRcode4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'TRcode4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.TRcode4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TUcode4() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.TUcode4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'TUcode4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.TUcode4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TSnumber4() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.TSnumber4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'TSnumber4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.TSnumber4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ttanto4() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.Ttanto4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'Ttanto4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.Ttanto4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TtoEdi4() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.TtoEdi4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'TtoEdi4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.TtoEdi4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TtoJno4() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.TtoJno4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'TtoJno4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.TtoJno4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tcode5() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.Tcode5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'Tcode5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.Tcode5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TRcode5() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.TRcode5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'TRcode5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.TRcode5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TUcode5() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.TUcode5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'TUcode5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.TUcode5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TSnumber5() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.TSnumber5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'TSnumber5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.TSnumber5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ttanto5() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.Ttanto5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'Ttanto5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.Ttanto5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TtoEdi5() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.TtoEdi5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'TtoEdi5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.TtoEdi5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TtoJno5() As String
            Get
                Try 
                    Return CType(Me(Me.tableJwCsv.TtoJno5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JwCsv' にある列 'TtoJno5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJwCsv.TtoJno5Column) = value
            End Set
        End Property
        
    End Class
    
End Class
