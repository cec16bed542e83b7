Partial Public Class dsSanpaiWEB
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtR02Row
        Inherits Global.System.Data.DataRow
        
        Private tabledtR02 As dtR02DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isweb_KeyNumNull() As Boolean
            Return Me.IsNull(Me.tabledtR02.web_KeyNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setweb_KeyNumNull()
            Me(Me.tabledtR02.web_KeyNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isweb_MnoNull() As Boolean
            Return Me.IsNull(Me.tabledtR02.web_MnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setweb_MnoNull()
            Me(Me.tabledtR02.web_MnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isweb_YbCodeNull() As Boolean
            Return Me.IsNull(Me.tabledtR02.web_YbCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setweb_YbCodeNull()
            Me(Me.tabledtR02.web_YbCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdb_YbCodeNull() As Boolean
            Return Me.IsNull(Me.tabledtR02.db_YbCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdb_YbCodeNull()
            Me(Me.tabledtR02.db_YbCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdb_YbNameNull() As Boolean
            Return Me.IsNull(Me.tabledtR02.db_YbNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdb_YbNameNull()
            Me(Me.tabledtR02.db_YbNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsErrFlgNull() As Boolean
            Return Me.IsNull(Me.tabledtR02.ErrFlgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetErrFlgNull()
            Me(Me.tabledtR02.ErrFlgColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dtR19Row
        Inherits Global.System.Data.DataRow
        
        Private tabledtR19 As dtR19DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtR19 = CType(Me.Table,dtR19DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutoNum() As Integer
            Get
                Return CType(Me(Me.tabledtR19.AutoNumColumn),Integer)
            End Get
            Set
                Me(Me.tabledtR19.AutoNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LayoutNo() As String
            Get
                Try
                    Return CType(Me(Me.tabledtR19.LayoutNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'LayoutNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.LayoutNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KinouNo() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtR19.KinouNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'KinouNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.KinouNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mno() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabledtR19.MnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'Mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.MnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kukan() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtR19.KukanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'Kukan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.KukanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tedino() As String
            Get
                Try
                    Return CType(Me(Me.tabledtR19.TedinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'Tedino' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.TedinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tname() As String
            Get
                Try
                    Return CType(Me(Me.tabledtR19.TnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'Tname' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.TnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tyno() As String
            Get
                Try
                    Return CType(Me(Me.tabledtR19.TynoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'Tyno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.TynoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tadr1() As String
            Get
                Try
                    Return CType(Me(Me.tabledtR19.Tadr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'Tadr1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.Tadr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tadr2() As String
            Get
                Try
                    Return CType(Me(Me.tabledtR19.Tadr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'Tadr2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.Tadr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tadr3() As String
            Get
                Try
                    Return CType(Me(Me.tabledtR19.Tadr3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'Tadr3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.Tadr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tadr4() As String
            Get
                Try
                    Return CType(Me(Me.tabledtR19.Tadr4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'Tadr4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.Tadr4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ttel() As String
            Get
                Try
                    Return CType(Me(Me.tabledtR19.TtelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'Ttel' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.TtelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tfax() As String
            Get
                Try
                    Return CType(Me(Me.tabledtR19.TfaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'Tfax' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.TfaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tlno() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtR19.TlnoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'Tlno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.TlnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T2edino() As String
            Get
                Try
                    Return CType(Me(Me.tabledtR19.T2edinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'T2edino' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.T2edinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T2name() As String
            Get
                Try
                    Return CType(Me(Me.tabledtR19.T2nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'T2name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.T2nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T2yno() As String
            Get
                Try
                    Return CType(Me(Me.tabledtR19.T2ynoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'T2yno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.T2ynoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T2adr1() As String
            Get
                Try
                    Return CType(Me(Me.tabledtR19.T2adr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'T2adr1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.T2adr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T2adr2() As String
            Get
                Try
                    Return CType(Me(Me.tabledtR19.T2adr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'T2adr2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.T2adr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T2adr3() As String
            Get
                Try
                    Return CType(Me(Me.tabledtR19.T2adr3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'T2adr3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.T2adr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T2adr4() As String
            Get
                Try
                    Return CType(Me(Me.tabledtR19.T2adr4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'T2adr4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.T2adr4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T2tel() As String
            Get
                Try
                    Return CType(Me(Me.tabledtR19.T2telColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'T2tel' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.T2telColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T2fax() As String
            Get
                Try
                    Return CType(Me(Me.tabledtR19.T2faxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'T2fax' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.T2faxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T2lno() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtR19.T2lnoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'T2lno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.T2lnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UhCode() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtR19.UhCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'UhCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.UhCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Utanto() As String
            Get
                Try
                    Return CType(Me(Me.tabledtR19.UtantoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'Utanto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.UtantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Usyaryou() As String
            Get
                Try
                    Return CType(Me(Me.tabledtR19.UsyaryouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'Usyaryou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.UsyaryouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Uedino() As String
            Get
                Try
                    Return CType(Me(Me.tabledtR19.UedinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'Uedino' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.UedinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Uname() As String
            Get
                Try
                    Return CType(Me(Me.tabledtR19.UnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'Uname' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.UnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ujno() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtR19.UjnoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'Ujno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.UjnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ujkbn() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtR19.UjkbnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'Ujkbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.UjkbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ujname() As String
            Get
                Try
                    Return CType(Me(Me.tabledtR19.UjnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'Ujname' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.UjnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ujyno() As String
            Get
                Try
                    Return CType(Me(Me.tabledtR19.UjynoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtR19' にある列 'Ujyno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtR19.UjynoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
