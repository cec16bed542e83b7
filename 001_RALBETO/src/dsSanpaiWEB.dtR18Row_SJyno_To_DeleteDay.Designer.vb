Option Strict Off
Option Explicit On

Partial Public Class dsSanpaiWEB
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtR18Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SJyno() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SJynoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'SJyno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SJynoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SJadr1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SJadr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'SJadr1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SJadr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SJadr2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SJadr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'SJadr2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SJadr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SJadr3() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SJadr3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'SJadr3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SJadr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SJadr4() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SJadr4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'SJadr4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SJadr4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SJtel() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SJtelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'SJtel' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SJtelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SJfax() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SJfaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'SJfax' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SJfaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SJlno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SJlnoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'SJlno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SJlnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SJ2edino() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SJ2edinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'SJ2edino' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SJ2edinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SJ2name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SJ2nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'SJ2name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SJ2nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SJ2yno() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SJ2ynoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'SJ2yno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SJ2ynoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SJ2adr1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SJ2adr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'SJ2adr1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SJ2adr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SJ2adr2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SJ2adr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'SJ2adr2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SJ2adr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SJ2adr3() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SJ2adr3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'SJ2adr3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SJ2adr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SJ2adr4() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SJ2adr4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'SJ2adr4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SJ2adr4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SJ2tel() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SJ2telColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'SJ2tel' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SJ2telColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SJ2fax() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SJ2faxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'SJ2fax' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SJ2faxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SJ2lno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SJ2lnoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'SJ2lno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SJ2lnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.ShCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'ShCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.ShCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.ShNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'ShName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.ShNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sagre() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SagreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Sagre' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SagreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sdate() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Sdate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ldate() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.LdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Ldate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.LdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Squant() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SquantColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Squant' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SquantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Suncode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SuncodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Suncode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SuncodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sunpan() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SunpanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Sunpan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SunpanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ssyaryou() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SsyaryouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Ssyaryou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SsyaryouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Shoukoku() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.ShoukokuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Shoukoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.ShoukokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stanto() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.StantoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Stanto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.StantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShoukokuDay() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.ShoukokuDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'ShoukokuDay' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.ShoukokuDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Smemo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SmemoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Smemo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SmemoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YoyakuKengen() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.YoyakuKengenColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'YoyakuKengen' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.YoyakuKengenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SaisyuKisai() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SaisyuKisaiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'SaisyuKisai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SaisyuKisaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TyukanKanri() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.TyukanKanriColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'TyukanKanri' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.TyukanKanriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SSdate() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SSdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'SSdate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SSdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SaisyuDay() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SaisyuDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'SaisyuDay' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SaisyuDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SyuseiDay() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SyuseiDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'SyuseiDay' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SyuseiDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeleteFlg() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.DeleteFlgColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'DeleteFlg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.DeleteFlgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeleteDay() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.DeleteDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'DeleteDay' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.DeleteDayColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
