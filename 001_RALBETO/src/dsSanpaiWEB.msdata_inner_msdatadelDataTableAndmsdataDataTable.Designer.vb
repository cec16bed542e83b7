Option Strict Off
Option Explicit On

Partial Public Class dsSanpaiWEB
    Inherits Global.System.Data.DataSet
    
    Partial Public Class msdata_inner_msdatadelDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event msdata_inner_msdatadelRowChanging As msdata_inner_msdatadelRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event msdata_inner_msdatadelRowChanged As msdata_inner_msdatadelRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event msdata_inner_msdatadelRowDeleting As msdata_inner_msdatadelRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event msdata_inner_msdatadelRowDeleted As msdata_inner_msdatadelRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addmsdata_inner_msdatadelRow(ByVal row As msdata_inner_msdatadelRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addmsdata_inner_msdatadelRow( _
                    ByVal m_kbn_a As Short,  _
                    ByVal h_code_a As Integer,  _
                    ByVal t_code_a As Integer,  _
                    ByVal t2_code_a As Integer,  _
                    ByVal t3_code_a As Integer,  _
                    ByVal t4_code_a As Integer,  _
                    ByVal t5_code_a As Integer,  _
                    ByVal s_code_a As Integer,  _
                    ByVal ss_scode As Integer,  _
                    ByVal style_a As Integer,  _
                    ByVal key_num_b As Integer,  _
                    ByVal m_kbn_b As Short,  _
                    ByVal h_code_b As Integer,  _
                    ByVal t_code_b As Integer,  _
                    ByVal s_code_b As Integer,  _
                    ByVal style_b As Integer) As msdata_inner_msdatadelRow
            Dim rowmsdata_inner_msdatadelRow As msdata_inner_msdatadelRow = CType(Me.NewRow,msdata_inner_msdatadelRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, m_kbn_a, h_code_a, t_code_a, t2_code_a, t3_code_a, t4_code_a, t5_code_a, s_code_a, ss_scode, style_a, key_num_b, m_kbn_b, h_code_b, t_code_b, s_code_b, style_b}
            rowmsdata_inner_msdatadelRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowmsdata_inner_msdatadelRow)
            Return rowmsdata_inner_msdatadelRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As msdata_inner_msdatadelDataTable = CType(MyBase.Clone,msdata_inner_msdatadelDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New msdata_inner_msdatadelDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnkey_num_a = MyBase.Columns("key_num_a")
            Me.columnm_kbn_a = MyBase.Columns("m_kbn_a")
            Me.columnh_code_a = MyBase.Columns("h_code_a")
            Me.columnt_code_a = MyBase.Columns("t_code_a")
            Me.columnt2_code_a = MyBase.Columns("t2_code_a")
            Me.columnt3_code_a = MyBase.Columns("t3_code_a")
            Me.columnt4_code_a = MyBase.Columns("t4_code_a")
            Me.columnt5_code_a = MyBase.Columns("t5_code_a")
            Me.columns_code_a = MyBase.Columns("s_code_a")
            Me.columnss_scode = MyBase.Columns("ss_scode")
            Me.columnstyle_a = MyBase.Columns("style_a")
            Me.columnkey_num_b = MyBase.Columns("key_num_b")
            Me.columnm_kbn_b = MyBase.Columns("m_kbn_b")
            Me.columnh_code_b = MyBase.Columns("h_code_b")
            Me.columnt_code_b = MyBase.Columns("t_code_b")
            Me.columns_code_b = MyBase.Columns("s_code_b")
            Me.columnstyle_b = MyBase.Columns("style_b")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnkey_num_a = New Global.System.Data.DataColumn("key_num_a", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkey_num_a)
            Me.columnm_kbn_a = New Global.System.Data.DataColumn("m_kbn_a", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_kbn_a)
            Me.columnh_code_a = New Global.System.Data.DataColumn("h_code_a", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh_code_a)
            Me.columnt_code_a = New Global.System.Data.DataColumn("t_code_a", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_code_a)
            Me.columnt2_code_a = New Global.System.Data.DataColumn("t2_code_a", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt2_code_a)
            Me.columnt3_code_a = New Global.System.Data.DataColumn("t3_code_a", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt3_code_a)
            Me.columnt4_code_a = New Global.System.Data.DataColumn("t4_code_a", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt4_code_a)
            Me.columnt5_code_a = New Global.System.Data.DataColumn("t5_code_a", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt5_code_a)
            Me.columns_code_a = New Global.System.Data.DataColumn("s_code_a", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_code_a)
            Me.columnss_scode = New Global.System.Data.DataColumn("ss_scode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnss_scode)
            Me.columnstyle_a = New Global.System.Data.DataColumn("style_a", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstyle_a)
            Me.columnkey_num_b = New Global.System.Data.DataColumn("key_num_b", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkey_num_b)
            Me.columnm_kbn_b = New Global.System.Data.DataColumn("m_kbn_b", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_kbn_b)
            Me.columnh_code_b = New Global.System.Data.DataColumn("h_code_b", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh_code_b)
            Me.columnt_code_b = New Global.System.Data.DataColumn("t_code_b", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_code_b)
            Me.columns_code_b = New Global.System.Data.DataColumn("s_code_b", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_code_b)
            Me.columnstyle_b = New Global.System.Data.DataColumn("style_b", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstyle_b)
            Me.columnkey_num_a.AutoIncrement = true
            Me.columnkey_num_a.AutoIncrementSeed = -1
            Me.columnkey_num_a.AutoIncrementStep = -1
            Me.columnkey_num_a.ReadOnly = true
            Me.columnt_code_a.ReadOnly = true
            Me.columnt2_code_a.ReadOnly = true
            Me.columnt3_code_a.ReadOnly = true
            Me.columnt4_code_a.ReadOnly = true
            Me.columnt5_code_a.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newmsdata_inner_msdatadelRow() As msdata_inner_msdatadelRow
            Return CType(Me.NewRow,msdata_inner_msdatadelRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New msdata_inner_msdatadelRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(msdata_inner_msdatadelRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent msdata_inner_msdatadelRowChanged(Me, New msdata_inner_msdatadelRowChangeEvent(CType(e.Row,msdata_inner_msdatadelRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent msdata_inner_msdatadelRowChanging(Me, New msdata_inner_msdatadelRowChangeEvent(CType(e.Row,msdata_inner_msdatadelRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent msdata_inner_msdatadelRowDeleted(Me, New msdata_inner_msdatadelRowChangeEvent(CType(e.Row,msdata_inner_msdatadelRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent msdata_inner_msdatadelRowDeleting(Me, New msdata_inner_msdatadelRowChangeEvent(CType(e.Row,msdata_inner_msdatadelRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removemsdata_inner_msdatadelRow(ByVal row As msdata_inner_msdatadelRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSanpaiWEB = New dsSanpaiWEB()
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
            attribute2.FixedValue = "msdata_inner_msdatadelDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class msdataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private column登録番号 As Global.System.Data.DataColumn
        
        Private column交付日 As Global.System.Data.DataColumn
        
        Private column交付番号 As Global.System.Data.DataColumn
        
        Private column整理番号 As Global.System.Data.DataColumn
        
        Private column種類 As Global.System.Data.DataColumn
        
        Private column名称 As Global.System.Data.DataColumn
        
        Private column処理区分 As Global.System.Data.DataColumn
        
        Private column処理方法 As Global.System.Data.DataColumn
        
        Private column数量 As Global.System.Data.DataColumn
        
        Private column単位 As Global.System.Data.DataColumn
        
        Private column排出事業者 As Global.System.Data.DataColumn
        
        Private column排出事業場 As Global.System.Data.DataColumn
        
        Private column運搬受託者 As Global.System.Data.DataColumn
        
        Private column処分受託者 As Global.System.Data.DataColumn
        
        Private column処分場 As Global.System.Data.DataColumn
        
        Private column運搬日 As Global.System.Data.DataColumn
        
        Private column処分日 As Global.System.Data.DataColumn
        
        Private column最終日 As Global.System.Data.DataColumn
        
        Private columnm_kbn As Global.System.Data.DataColumn
        
        Private columnu_sec As Global.System.Data.DataColumn
        
        Private columnu_tanto As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "msdata"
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
        Public ReadOnly Property 種類Column() As Global.System.Data.DataColumn
            Get
                Return Me.column種類
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 処理区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column処理区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 処理方法Column() As Global.System.Data.DataColumn
            Get
                Return Me.column処理方法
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
        Public ReadOnly Property 単位Column() As Global.System.Data.DataColumn
            Get
                Return Me.column単位
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 排出事業者Column() As Global.System.Data.DataColumn
            Get
                Return Me.column排出事業者
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 排出事業場Column() As Global.System.Data.DataColumn
            Get
                Return Me.column排出事業場
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 運搬受託者Column() As Global.System.Data.DataColumn
            Get
                Return Me.column運搬受託者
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
        Public ReadOnly Property 処分場Column() As Global.System.Data.DataColumn
            Get
                Return Me.column処分場
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 運搬日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column運搬日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 処分日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column処分日
            End Get
        End Property
        
    End Class
    
End Class
