Option Strict Off
Option Explicit On

Partial Public Class dsAspGrid
    Inherits Global.System.Data.DataSet
    
    Partial Public Class msdata_findDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event msdata_findRowDeleted As msdata_findRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addmsdata_findRow(ByVal row As msdata_findRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addmsdata_findRow(ByVal 交付日 As Date, ByVal 交付番号 As Decimal, ByVal 整理番号 As String, ByVal kind_code As Integer, ByVal name_code As Integer, ByVal 廃棄物名称 As String, ByVal 数量 As Decimal, ByVal un_code As Integer, ByVal 単位 As String, ByVal h_code As Integer, ByVal 排出事業者名 As String, ByVal j_code As Integer, ByVal 排出事業場名 As String, ByVal t_code As Integer, ByVal 運搬受託者名 As String, ByVal s_code As Integer, ByVal 処分受託者 As String, ByVal co_code1 As Integer, ByVal 処理区分名 As String, ByVal sh_code1 As Integer, ByVal 処分方法 As String, ByVal 運搬終了日 As Date, ByVal 処分終了日 As Date, ByVal 最終処分日 As Date, ByVal 最終更新日 As Date, ByVal u_tanto As Integer, ByVal 最終更新者 As String) As msdata_findRow
            Dim rowmsdata_findRow As msdata_findRow = CType(Me.NewRow,msdata_findRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, 交付日, 交付番号, 整理番号, kind_code, name_code, 廃棄物名称, 数量, un_code, 単位, h_code, 排出事業者名, j_code, 排出事業場名, t_code, 運搬受託者名, s_code, 処分受託者, co_code1, 処理区分名, sh_code1, 処分方法, 運搬終了日, 処分終了日, 最終処分日, 最終更新日, u_tanto, 最終更新者}
            rowmsdata_findRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowmsdata_findRow)
            Return rowmsdata_findRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy登録番号(ByVal 登録番号 As Integer) As msdata_findRow
            Return CType(Me.Rows.Find(New Object() {登録番号}),msdata_findRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As msdata_findDataTable = CType(MyBase.Clone,msdata_findDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New msdata_findDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column登録番号 = MyBase.Columns("登録番号")
            Me.column交付日 = MyBase.Columns("交付日")
            Me.column交付番号 = MyBase.Columns("交付番号")
            Me.column整理番号 = MyBase.Columns("整理番号")
            Me.columnkind_code = MyBase.Columns("kind_code")
            Me.columnname_code = MyBase.Columns("name_code")
            Me.column廃棄物名称 = MyBase.Columns("廃棄物名称")
            Me.column数量 = MyBase.Columns("数量")
            Me.columnun_code = MyBase.Columns("un_code")
            Me.column単位 = MyBase.Columns("単位")
            Me.columnh_code = MyBase.Columns("h_code")
            Me.column排出事業者名 = MyBase.Columns("排出事業者名")
            Me.columnj_code = MyBase.Columns("j_code")
            Me.column排出事業場名 = MyBase.Columns("排出事業場名")
            Me.columnt_code = MyBase.Columns("t_code")
            Me.column運搬受託者名 = MyBase.Columns("運搬受託者名")
            Me.columns_code = MyBase.Columns("s_code")
            Me.column処分受託者 = MyBase.Columns("処分受託者")
            Me.columnco_code1 = MyBase.Columns("co_code1")
            Me.column処理区分名 = MyBase.Columns("処理区分名")
            Me.columnsh_code1 = MyBase.Columns("sh_code1")
            Me.column処分方法 = MyBase.Columns("処分方法")
            Me.column運搬終了日 = MyBase.Columns("運搬終了日")
            Me.column処分終了日 = MyBase.Columns("処分終了日")
            Me.column最終処分日 = MyBase.Columns("最終処分日")
            Me.column最終更新日 = MyBase.Columns("最終更新日")
            Me.columnu_tanto = MyBase.Columns("u_tanto")
            Me.column最終更新者 = MyBase.Columns("最終更新者")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column登録番号 = New Global.System.Data.DataColumn("登録番号", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column登録番号)
            Me.column交付日 = New Global.System.Data.DataColumn("交付日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column交付日)
            Me.column交付番号 = New Global.System.Data.DataColumn("交付番号", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column交付番号)
            Me.column整理番号 = New Global.System.Data.DataColumn("整理番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column整理番号)
            Me.columnkind_code = New Global.System.Data.DataColumn("kind_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkind_code)
            Me.columnname_code = New Global.System.Data.DataColumn("name_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname_code)
            Me.column廃棄物名称 = New Global.System.Data.DataColumn("廃棄物名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column廃棄物名称)
            Me.column数量 = New Global.System.Data.DataColumn("数量", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column数量)
            Me.columnun_code = New Global.System.Data.DataColumn("un_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnun_code)
            Me.column単位 = New Global.System.Data.DataColumn("単位", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column単位)
            Me.columnh_code = New Global.System.Data.DataColumn("h_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh_code)
            Me.column排出事業者名 = New Global.System.Data.DataColumn("排出事業者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column排出事業者名)
            Me.columnj_code = New Global.System.Data.DataColumn("j_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnj_code)
            Me.column排出事業場名 = New Global.System.Data.DataColumn("排出事業場名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column排出事業場名)
            Me.columnt_code = New Global.System.Data.DataColumn("t_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_code)
            Me.column運搬受託者名 = New Global.System.Data.DataColumn("運搬受託者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column運搬受託者名)
            Me.columns_code = New Global.System.Data.DataColumn("s_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_code)
            Me.column処分受託者 = New Global.System.Data.DataColumn("処分受託者", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column処分受託者)
            Me.columnco_code1 = New Global.System.Data.DataColumn("co_code1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnco_code1)
            Me.column処理区分名 = New Global.System.Data.DataColumn("処理区分名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column処理区分名)
            Me.columnsh_code1 = New Global.System.Data.DataColumn("sh_code1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsh_code1)
            Me.column処分方法 = New Global.System.Data.DataColumn("処分方法", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column処分方法)
            Me.column運搬終了日 = New Global.System.Data.DataColumn("運搬終了日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column運搬終了日)
            Me.column処分終了日 = New Global.System.Data.DataColumn("処分終了日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column処分終了日)
            Me.column最終処分日 = New Global.System.Data.DataColumn("最終処分日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column最終処分日)
            Me.column最終更新日 = New Global.System.Data.DataColumn("最終更新日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column最終更新日)
            Me.columnu_tanto = New Global.System.Data.DataColumn("u_tanto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnu_tanto)
            Me.column最終更新者 = New Global.System.Data.DataColumn("最終更新者", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column最終更新者)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column登録番号}, true))
            Me.column登録番号.AutoIncrement = true
            Me.column登録番号.AutoIncrementSeed = -1
            Me.column登録番号.AutoIncrementStep = -1
            Me.column登録番号.AllowDBNull = false
            Me.column登録番号.ReadOnly = true
            Me.column登録番号.Unique = true
            Me.column整理番号.MaxLength = 9
            Me.column廃棄物名称.ReadOnly = true
            Me.column廃棄物名称.MaxLength = 40
            Me.column単位.ReadOnly = true
            Me.column単位.MaxLength = 4
            Me.column排出事業者名.ReadOnly = true
            Me.column排出事業者名.MaxLength = 64
            Me.column排出事業場名.ReadOnly = true
            Me.column排出事業場名.MaxLength = 64
            Me.column運搬受託者名.ReadOnly = true
            Me.column運搬受託者名.MaxLength = 64
            Me.column処分受託者.ReadOnly = true
            Me.column処分受託者.MaxLength = 64
            Me.column処理区分名.ReadOnly = true
            Me.column処理区分名.MaxLength = 8
            Me.column処分方法.ReadOnly = true
            Me.column処分方法.MaxLength = 20
            Me.column最終更新者.ReadOnly = true
            Me.column最終更新者.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newmsdata_findRow() As msdata_findRow
            Return CType(Me.NewRow,msdata_findRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New msdata_findRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(msdata_findRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.msdata_findRowChangedEvent) Is Nothing) Then
                RaiseEvent msdata_findRowChanged(Me, New msdata_findRowChangeEvent(CType(e.Row,msdata_findRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.msdata_findRowChangingEvent) Is Nothing) Then
                RaiseEvent msdata_findRowChanging(Me, New msdata_findRowChangeEvent(CType(e.Row,msdata_findRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.msdata_findRowDeletedEvent) Is Nothing) Then
                RaiseEvent msdata_findRowDeleted(Me, New msdata_findRowChangeEvent(CType(e.Row,msdata_findRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.msdata_findRowDeletingEvent) Is Nothing) Then
                RaiseEvent msdata_findRowDeleting(Me, New msdata_findRowChangeEvent(CType(e.Row,msdata_findRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removemsdata_findRow(ByVal row As msdata_findRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsAspGrid = New dsAspGrid()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "msdata_findDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class m01Row
        Inherits Global.System.Data.DataRow
        
        Private tablem01 As m01DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablem01 = CType(Me.Table,m01DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property コード() As Integer
            Get
                Return CType(Me(Me.tablem01.コードColumn),Integer)
            End Get
            Set
                Me(Me.tablem01.コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フリガナ() As String
            Get
                Try 
                    Return CType(Me(Me.tablem01.フリガナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm01' にある列 'フリガナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem01.フリガナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 名称() As String
            Get
                Try 
                    Return CType(Me(Me.tablem01.名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm01' にある列 '名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem01.名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me.tablem01.郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm01' にある列 '郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem01.郵便番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 住所１() As String
            Get
                Try 
                    Return CType(Me(Me.tablem01.住所１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm01' にある列 '住所１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem01.住所１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 住所２() As String
            Get
                Try 
                    Return CType(Me(Me.tablem01.住所２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm01' にある列 '住所２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem01.住所２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsフリガナNull() As Boolean
            Return Me.IsNull(Me.tablem01.フリガナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetフリガナNull()
            Me(Me.tablem01.フリガナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is名称Null() As Boolean
            Return Me.IsNull(Me.tablem01.名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set名称Null()
            Me(Me.tablem01.名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is郵便番号Null() As Boolean
            Return Me.IsNull(Me.tablem01.郵便番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set郵便番号Null()
            Me(Me.tablem01.郵便番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is住所１Null() As Boolean
            Return Me.IsNull(Me.tablem01.住所１Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set住所１Null()
            Me(Me.tablem01.住所１Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is住所２Null() As Boolean
            Return Me.IsNull(Me.tablem01.住所２Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set住所２Null()
            Me(Me.tablem01.住所２Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class m02Row
        Inherits Global.System.Data.DataRow
        
        Private tablem02 As m02DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablem02 = CType(Me.Table,m02DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 排出コード() As Integer
            Get
                Return CType(Me(Me.tablem02.排出コードColumn),Integer)
            End Get
            Set
                Me(Me.tablem02.排出コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 排出名称() As String
            Get
                Try 
                    Return CType(Me(Me.tablem02.排出名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm02' にある列 '排出名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem02.排出名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property コード() As Integer
            Get
                Return CType(Me(Me.tablem02.コードColumn),Integer)
            End Get
            Set
                Me(Me.tablem02.コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property フリガナ() As String
            Get
                Try 
                    Return CType(Me(Me.tablem02.フリガナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm02' にある列 'フリガナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem02.フリガナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 名称() As String
            Get
                Try 
                    Return CType(Me(Me.tablem02.名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm02' にある列 '名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem02.名称Column) = value
            End Set
        End Property
        
    End Class
    
End Class
