Option Strict Off
Option Explicit On

Partial Public Class dsSanpaiWEB
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtR18Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UnpanEndDay() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.UnpanEndDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'UnpanEndDay' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.UnpanEndDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SaisyuEndDay() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SaisyuEndDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'SaisyuEndDay' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SaisyuEndDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YoyakuEndDay() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.YoyakuEndDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'YoyakuEndDay' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.YoyakuEndDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SyobunEndKbn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SyobunEndKbnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'SyobunEndKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SyobunEndKbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Hedino() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.HedinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Hedino' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.HedinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Hname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.HnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Hname' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.HnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Hyno() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.HynoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Hyno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.HynoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Hadr1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.Hadr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Hadr1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.Hadr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Hadr2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.Hadr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Hadr2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.Hadr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Hadr3() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.Hadr3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Hadr3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.Hadr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Hadr4() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.Hadr4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Hadr4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.Hadr4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Htel() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.HtelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Htel' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.HtelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Hfax() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.HfaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Hfax' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.HfaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Jname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.JnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Jname' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.JnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Jyno() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.JynoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Jyno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.JynoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Jadr1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.Jadr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Jadr1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.Jadr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Jadr2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.Jadr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Jadr2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.Jadr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Jadr3() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.Jadr3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Jadr3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.Jadr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Jadr4() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.Jadr4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Jadr4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.Jadr4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Jtel() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.JtelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Jtel' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.JtelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Touroku() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.TourokuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Touroku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.TourokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Hikiwata() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.HikiwataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Hikiwata' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.HikiwataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Lkind() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.LkindColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Lkind' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.LkindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mkind() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.MkindColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Mkind' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.MkindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Skind() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SkindColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Skind' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SkindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tkind() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.TkindColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Tkind' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.TkindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BunName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.BunNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'BunName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.BunNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KindName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.KindNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'KindName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.KindNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NameName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.NameNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'NameName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.NameNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quant() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.QuantColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'Quant' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.QuantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UnCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.UnCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'UnCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.UnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KakuCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.KakuCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'KakuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.KakuCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KakuQuant() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.KakuQuantColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'KakuQuant' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.KakuQuantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KakuUncd() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.KakuUncdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'KakuUncd' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.KakuUncdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FgCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.FgCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'FgCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.FgCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FgName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.FgNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'FgName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.FgNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FgQuant() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.FgQuantColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'FgQuant' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.FgQuantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SJedino() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SJedinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'SJedino' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SJedinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SJname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtR18.SJnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR18' にある列 'SJname' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR18.SJnameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
