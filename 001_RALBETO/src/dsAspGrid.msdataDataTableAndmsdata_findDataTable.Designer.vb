Option Strict Off
Option Explicit On

Partial Public Class dsAspGrid
    Inherits Global.System.Data.DataSet
    
    Partial Public Class msdataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private column登録番号 As Global.System.Data.DataColumn
        
        Private column交付日 As Global.System.Data.DataColumn
        
        Private column交付番号 As Global.System.Data.DataColumn
        
        Private column整理番号 As Global.System.Data.DataColumn
        
        Private column種類コード As Global.System.Data.DataColumn
        
        Private column種類名称 As Global.System.Data.DataColumn
        
        Private column名称コード As Global.System.Data.DataColumn
        
        Private column名称名称 As Global.System.Data.DataColumn

        Private column排出コード As Global.System.Data.DataColumn

        Private column排出名称 As Global.System.Data.DataColumn

        Private column事業場コード As Global.System.Data.DataColumn

        Private column事業場名称 As Global.System.Data.DataColumn

        Private column運搬コード As Global.System.Data.DataColumn

        Private column運搬名称 As Global.System.Data.DataColumn

        Private column処分コード As Global.System.Data.DataColumn

        Private column処分名称 As Global.System.Data.DataColumn

        Private column処分場コード As Global.System.Data.DataColumn

        Private column処分場名称 As Global.System.Data.DataColumn

        Private column最終コード As Global.System.Data.DataColumn

        Private column最終名称 As Global.System.Data.DataColumn

        Private column最終場コード As Global.System.Data.DataColumn

        Private column最終名称1 As Global.System.Data.DataColumn

        Private column最終備考 As Global.System.Data.DataColumn

        Private column処理コード As Global.System.Data.DataColumn

        Private column処理名称 As Global.System.Data.DataColumn

        Private column方法コード As Global.System.Data.DataColumn

        Private column方法名称 As Global.System.Data.DataColumn

        Private column運搬日 As Global.System.Data.DataColumn

        Private column処分日 As Global.System.Data.DataColumn

        Private column最終日 As Global.System.Data.DataColumn

        Private columnm_kbn As Global.System.Data.DataColumn

        Private columnマニ区分 As Global.System.Data.DataColumn

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event msdataRowChanging As msdataRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event msdataRowChanged As msdataRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event msdataRowDeleting As msdataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event msdataRowDeleted As msdataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.column登録番号 = New Global.System.Data.DataColumn("登録番号", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column登録番号)
            Me.column交付日 = New Global.System.Data.DataColumn("交付日", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column交付日)
            Me.column交付番号 = New Global.System.Data.DataColumn("交付番号", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column交付番号)
            Me.column整理番号 = New Global.System.Data.DataColumn("整理番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column整理番号)
            Me.column種類コード = New Global.System.Data.DataColumn("種類コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column種類コード)
            Me.column種類名称 = New Global.System.Data.DataColumn("種類名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column種類名称)
            Me.column名称コード = New Global.System.Data.DataColumn("名称コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column名称コード)
            Me.column名称名称 = New Global.System.Data.DataColumn("名称名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column名称名称)
            Me.column排出コード = New Global.System.Data.DataColumn("排出コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column排出コード)
            Me.column排出名称 = New Global.System.Data.DataColumn("排出名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column排出名称)
            Me.column事業場コード = New Global.System.Data.DataColumn("事業場コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column事業場コード)
            Me.column事業場名称 = New Global.System.Data.DataColumn("事業場名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column事業場名称)
            Me.column運搬コード = New Global.System.Data.DataColumn("運搬コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column運搬コード)
            Me.column運搬名称 = New Global.System.Data.DataColumn("運搬名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column運搬名称)
            Me.column処分コード = New Global.System.Data.DataColumn("処分コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column処分コード)
            Me.column処分名称 = New Global.System.Data.DataColumn("処分名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column処分名称)
            Me.column処分場コード = New Global.System.Data.DataColumn("処分場コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column処分場コード)
            Me.column処分場名称 = New Global.System.Data.DataColumn("処分場名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column処分場名称)
            Me.column最終コード = New Global.System.Data.DataColumn("最終コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column最終コード)
            Me.column最終名称 = New Global.System.Data.DataColumn("最終名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column最終名称)
            Me.column最終場コード = New Global.System.Data.DataColumn("最終場コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column最終場コード)
            Me.column最終名称1 = New Global.System.Data.DataColumn("最終名称1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column最終名称1)
            Me.column最終備考 = New Global.System.Data.DataColumn("最終備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column最終備考)
            Me.column処理コード = New Global.System.Data.DataColumn("処理コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column処理コード)
            Me.column処理名称 = New Global.System.Data.DataColumn("処理名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column処理名称)
            Me.column方法コード = New Global.System.Data.DataColumn("方法コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column方法コード)
            Me.column方法名称 = New Global.System.Data.DataColumn("方法名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column方法名称)
            Me.column運搬日 = New Global.System.Data.DataColumn("運搬日", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column運搬日)
            Me.column処分日 = New Global.System.Data.DataColumn("処分日", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column処分日)
            Me.column最終日 = New Global.System.Data.DataColumn("最終日", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column最終日)
            Me.columnm_kbn = New Global.System.Data.DataColumn("m_kbn", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnm_kbn)
            Me.columnマニ区分 = New Global.System.Data.DataColumn("マニ区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnマニ区分)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column登録番号}, true))
            Me.column登録番号.AutoIncrement = true
            Me.column登録番号.AutoIncrementSeed = -1
            Me.column登録番号.AutoIncrementStep = -1
            Me.column登録番号.AllowDBNull = false
            Me.column登録番号.ReadOnly = true
            Me.column登録番号.Unique = true
            Me.column整理番号.MaxLength = 9
            Me.column種類名称.ReadOnly = true
            Me.column種類名称.MaxLength = 30
            Me.column名称名称.ReadOnly = true
            Me.column名称名称.MaxLength = 40
            Me.column排出名称.ReadOnly = true
            Me.column排出名称.MaxLength = 64
            Me.column事業場名称.ReadOnly = true
            Me.column事業場名称.MaxLength = 64
            Me.column運搬名称.ReadOnly = true
            Me.column運搬名称.MaxLength = 64
            Me.column処分名称.ReadOnly = true
            Me.column処分名称.MaxLength = 64
            Me.column処分場名称.ReadOnly = true
            Me.column処分場名称.MaxLength = 64
            Me.column最終名称.ReadOnly = true
            Me.column最終名称.MaxLength = 64
            Me.column最終名称1.ReadOnly = true
            Me.column最終名称1.MaxLength = 64
            Me.column最終備考.MaxLength = 256
            Me.column処理名称.ReadOnly = true
            Me.column処理名称.MaxLength = 8
            Me.column方法名称.ReadOnly = true
            Me.column方法名称.MaxLength = 20
            Me.columnマニ区分.ReadOnly = true
            Me.columnマニ区分.MaxLength = 4
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewmsdataRow() As msdataRow
            Return CType(Me.NewRow,msdataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New msdataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(msdataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.msdataRowChangedEvent) Is Nothing) Then
                RaiseEvent msdataRowChanged(Me, New msdataRowChangeEvent(CType(e.Row,msdataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.msdataRowChangingEvent) Is Nothing) Then
                RaiseEvent msdataRowChanging(Me, New msdataRowChangeEvent(CType(e.Row,msdataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.msdataRowDeletedEvent) Is Nothing) Then
                RaiseEvent msdataRowDeleted(Me, New msdataRowChangeEvent(CType(e.Row,msdataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.msdataRowDeletingEvent) Is Nothing) Then
                RaiseEvent msdataRowDeleting(Me, New msdataRowChangeEvent(CType(e.Row,msdataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemovemsdataRow(ByVal row As msdataRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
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
            attribute2.FixedValue = "msdataDataTable"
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
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class msdata_findDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private column登録番号 As Global.System.Data.DataColumn
        
        Private column交付日 As Global.System.Data.DataColumn
        
        Private column交付番号 As Global.System.Data.DataColumn
        
        Private column整理番号 As Global.System.Data.DataColumn
        
        Private columnkind_code As Global.System.Data.DataColumn
        
        Private columnname_code As Global.System.Data.DataColumn
        
        Private column廃棄物名称 As Global.System.Data.DataColumn
        
        Private column数量 As Global.System.Data.DataColumn
        
        Private columnun_code As Global.System.Data.DataColumn
        
        Private column単位 As Global.System.Data.DataColumn
        
        Private columnh_code As Global.System.Data.DataColumn
        
        Private column排出事業者名 As Global.System.Data.DataColumn
        
        Private columnj_code As Global.System.Data.DataColumn
        
        Private column排出事業場名 As Global.System.Data.DataColumn
        
        Private columnt_code As Global.System.Data.DataColumn
        
        Private column運搬受託者名 As Global.System.Data.DataColumn
        
        Private columns_code As Global.System.Data.DataColumn
        
        Private column処分受託者 As Global.System.Data.DataColumn
        
        Private columnco_code1 As Global.System.Data.DataColumn
        
        Private column処理区分名 As Global.System.Data.DataColumn
        
        Private columnsh_code1 As Global.System.Data.DataColumn
        
        Private column処分方法 As Global.System.Data.DataColumn
        
        Private column運搬終了日 As Global.System.Data.DataColumn
        
        Private column処分終了日 As Global.System.Data.DataColumn
        
        Private column最終処分日 As Global.System.Data.DataColumn
        
        Private column最終更新日 As Global.System.Data.DataColumn
        
        Private columnu_tanto As Global.System.Data.DataColumn
        
        Private column最終更新者 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "msdata_find"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 登録番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column登録番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 交付日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column交付日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 交付番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column交付番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 整理番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column整理番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kind_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkind_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property name_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 廃棄物名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column廃棄物名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column数量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property un_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnun_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 単位Column() As Global.System.Data.DataColumn
            Get
                Return Me.column単位
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property h_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnh_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 排出事業者名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column排出事業者名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property j_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnj_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 排出事業場名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column排出事業場名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property t_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnt_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 運搬受託者名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column運搬受託者名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 処分受託者Column() As Global.System.Data.DataColumn
            Get
                Return Me.column処分受託者
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property co_code1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnco_code1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 処理区分名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column処理区分名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sh_code1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsh_code1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 処分方法Column() As Global.System.Data.DataColumn
            Get
                Return Me.column処分方法
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 運搬終了日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column運搬終了日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 処分終了日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column処分終了日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 最終処分日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column最終処分日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 最終更新日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column最終更新日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property u_tantoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnu_tanto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 最終更新者Column() As Global.System.Data.DataColumn
            Get
                Return Me.column最終更新者
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As msdata_findRow
            Get
                Return CType(Me.Rows(index),msdata_findRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event msdata_findRowChanging As msdata_findRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event msdata_findRowChanged As msdata_findRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event msdata_findRowDeleting As msdata_findRowChangeEventHandler
        
    End Class
    
End Class
