' Gives the m10 and m102 tables of the dsAspGrid DataSet typed access to their rows and columns on
' top of System.Data.DataTable. NewRowFromBuilder makes each row the table creates an instance of
' the matching row class, so the indexer, Find, enumerator and event code can cast plain DataRow
' values. Column objects live in private fields that InitClass fills when the schema is built and
' InitVars fills again by name after Clone or deserialization. Row callbacks run the base handling
' first and then raise typed events, and GetTypedTableSchema describes m10 to XML serialization.
Option Strict Off
Option Explicit On

Partial Public Class dsAspGrid
    Inherits Global.System.Data.DataSet
    
    Partial Public Class m10DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Returns the cached 種類 column for use in expressions, sorts or typed reads; it is Nothing
        ''' until InitClass or InitVars has set column種類.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 種類Column() As Global.System.Data.DataColumn
            Get
                Return Me.column種類
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached 名称 column; like the other column properties it depends on InitClass
        ''' or InitVars having run on this instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column名称
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count, so rows marked Deleted are still counted until AcceptChanges removes
        ''' them; Browsable(false) keeps it out of designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows by position; the cast cannot fail because NewRowFromBuilder only builds
        ''' m10Row objects, and an index outside 0 to Count-1 throws from the row collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As m10Row
            Get
                Return CType(Me.Rows(index),m10Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Attaches a row made by Newm10Row; Rows.Add rejects a row that already belongs to a table
        ''' and enforces the (区分, マニ用種類) key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addm10Row(ByVal row As m10Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and attaches a row in one call, returning it so the caller can keep
        ''' working with the typed row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addm10Row( _
                    ByVal 区分 As Integer,  _
                    ByVal 区分名 As String,  _
                    ByVal マニ用種類 As Integer,  _
                    ByVal 種類 As Integer,  _
                    ByVal 名称 As String) As m10Row
            Dim row10Row As m10Row = CType(Me.NewRow,m10Row)
            ' The values must follow the column order set in InitClass (区分, 区分名, マニ用種類, 種類, 名称),
            ' because ItemArray assigns by position, not by name.
            Dim columnValuesArray() As Object = New Object() {区分, 区分名, マニ用種類, 種類, 名称}
            row10Row.ItemArray = columnValuesArray
            ' Constraints are checked here: after Addm10Row(1, "A", 2, 5, "B"), a call with 区分 1
            ' and マニ用種類 2 again throws ConstraintException and the second row stays detached.
            Me.Rows.Add(row10Row)
            Return row10Row
        End Function
        
        ''' <summary>
        ''' Looks the row up through the primary key that InitClass declares on (区分, マニ用種類); values
        ''' are matched in that order and Nothing comes back when no row has the pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy区分マニ用種類(ByVal 区分 As Integer, ByVal マニ用種類 As Integer) As m10Row
            Return CType(Me.Rows.Find(New Object() {区分, マニ用種類}),m10Row)
        End Function
        
        ''' <summary>
        ''' Lets For Each run over the table directly; each item is the same DataRow object held in
        ''' Rows, typed as m10Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema but not the rows into a table made by CreateInstance;
        ''' InitVars then points the column fields at the clone's own columns instead of leaving
        ''' them unset or tied to another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As m10DataTable = CType(MyBase.Clone,m10DataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning the typed class makes base Clone and Copy produce an m10DataTable, which is
        ''' what lets the cast in Clone succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New m10DataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds every cached column field by name; a name not present in Columns leaves its
        ''' field Nothing, so this must run only after the columns exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column区分 = MyBase.Columns("区分")
            Me.column区分名 = MyBase.Columns("区分名")
            Me.columnマニ用種類 = MyBase.Columns("マニ用種類")
            Me.column種類 = MyBase.Columns("種類")
            Me.column名称 = MyBase.Columns("名称")
        End Sub
        
        ''' <summary>
        ''' Builds the schema: five columns in a fixed order, a composite primary key, and null,
        ''' read-only and length rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes each column serialize as a child element of the row in XML
            ' output.
            Me.column区分 = New Global.System.Data.DataColumn("区分", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column区分)
            Me.column区分名 = New Global.System.Data.DataColumn("区分名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column区分名)
            Me.columnマニ用種類 = New Global.System.Data.DataColumn("マニ用種類", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnマニ用種類)
            Me.column種類 = New Global.System.Data.DataColumn("種類", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column種類)
            Me.column名称 = New Global.System.Data.DataColumn("名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column名称)
            ' Passing true makes (区分, マニ用種類) the table's PrimaryKey, which Rows.Find needs; it is
            ' added after both columns are in Columns because a constraint can only use columns of
            ' its own table.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column区分, Me.columnマニ用種類}, true))
            ' Both key parts reject DBNull, so every row must supply 区分 and マニ用種類 before it can be
            ' added.
            Me.column区分.AllowDBNull = false
            ' Once a row is in the table, assigning 区分名 throws ReadOnlyException; values can still
            ' be given while the row is detached, as Addm10Row does.
            Me.column区分名.ReadOnly = true
            ' Assigning a 区分名 longer than 10 characters is rejected with an exception rather than
            ' truncated.
            Me.column区分名.MaxLength = 10
            Me.columnマニ用種類.AllowDBNull = false
            ' 名称 is limited to 30 characters in the same way; 種類 has no extra rules and may hold
            ' DBNull.
            Me.column名称.MaxLength = 30
        End Sub
        
        ''' <summary>
        ''' Returns a detached row carrying column defaults; it is not part of Rows until passed to
        ''' Addm10Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newm10Row() As m10Row
            Return CType(Me.NewRow,m10Row)
        End Function
        
        ''' <summary>
        ''' Called by DataTable for every new row, including rows loaded or merged in, so the whole
        ''' table holds m10Row objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New m10Row(builder)
        End Function
        
        ''' <summary>
        ''' Tells DataTable which row class this table produces, keeping it consistent with
        ''' NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(m10Row)
        End Function
        
        ''' <summary>
        ''' The base call raises the untyped RowChanged first; the typed event follows only when a
        ''' handler is attached, since the backing delegate field is otherwise Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.m10RowChangedEvent) Is Nothing) Then
                RaiseEvent m10RowChanged(Me, New m10RowChangeEvent(CType(e.Row,m10Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' An exception thrown by a RowChanging handler, typed or untyped, stops the pending change
        ''' from being applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.m10RowChangingEvent) Is Nothing) Then
                RaiseEvent m10RowChanging(Me, New m10RowChangeEvent(CType(e.Row,m10Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs after a delete, when the row's values are in the Deleted state; handlers reading
        ''' current values can fail here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.m10RowDeletedEvent) Is Nothing) Then
                RaiseEvent m10RowDeleted(Me, New m10RowChangeEvent(CType(e.Row,m10Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the delete takes effect, so handlers can still read the row's current
        ''' values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.m10RowDeletingEvent) Is Nothing) Then
                RaiseEvent m10RowDeleting(Me, New m10RowChangeEvent(CType(e.Row,m10Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted,
        ''' so the removal does not appear among pending changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removem10Row(ByVal row As m10Row)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type for m10 and makes sure the DataSet schema is in the given
        ''' set exactly once per identical copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet gives the namespace and serializable schema without touching any
            ' caller's data.
            Dim ds As dsAspGrid = New dsAspGrid()
            ' The first wildcard allows zero or more elements from the XSD namespace, which makes
            ' room for an inline schema before the data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one diffgram element; Lax means items are
            ' validated only where a schema for them is known.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes record which DataSet namespace and which table type the content
            ' belongs to.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "m10DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when the set already holds schemas under this target namespace is a byte
            ' comparison needed; otherwise the schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1 and each existing schema in turn
                    ' into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 so one stream can be reused for every candidate
                        ' schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length cannot be equal, so the byte loop runs only
                        ' when the lengths match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first unequal pair or
                            ' when s1 is exhausted.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1 reaching its end is taken as a match, and the existing copy is
                            ' kept by returning without adding.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no existing schema compared equal, so the
            ' DataSet schema joins the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class m102DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column references cached for the typed properties; InitClass sets them when the schema
        ''' is built and InitVars resets them by name.
        ''' </summary>
        Private column種類コード As Global.System.Data.DataColumn
        
        Private column種類名称 As Global.System.Data.DataColumn
        
        Private columnコード As Global.System.Data.DataColumn
        
        Private column名称 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table m102 and builds its columns between BeginInit and EndInit, so the schema
        ''' is applied as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "m102"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another table without columns or rows; table.DataSet
        ''' must not be Nothing, since each comparison reads it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Settings equal to the DataSet's are not set here, so this table keeps inheriting
            ' them from whatever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time because they are not compared
            ' against the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization path: the base restores schema and data, then InitVars binds the cached
        ''' fields to the restored columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New( _
                    ByVal info As Global.System.Runtime.Serialization.SerializationInfo,  _
                    ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached 種類コード column; Nothing until InitClass or InitVars has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 種類コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column種類コード
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached 種類名称 column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 種類名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column種類名称
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached コード column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnコード
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached 名称 column of this table, which is distinct from m10's column of the
        ''' same name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column名称
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted until AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows by position and casts to m102Row; an out-of-range index throws from the row
        ''' collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As m102Row
            Get
                Return CType(Me.Rows(index),m102Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events; while no handler is attached each backing delegate is Nothing.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event m102RowChanging As m102RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event m102RowChanged As m102RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event m102RowDeleting As m102RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event m102RowDeleted As m102RowChangeEventHandler
        
        ''' <summary>
        ''' Attaches an m102Row made for this table; Rows.Add enforces the table's constraints and
        ''' rejects a row already in a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addm102Row(ByVal row As m102Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call and returns it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addm102Row(ByVal 種類コード As Integer, ByVal 種類名称 As String, ByVal コード As Integer, ByVal 名称 As String) As m102Row
            Dim row102Row As m102Row = CType(Me.NewRow,m102Row)
            ' Positional values must follow the column order 種類コード, 種類名称, コード, 名称, because
            ' ItemArray assigns by index.
            Dim columnValuesArray() As Object = New Object() {種類コード, 種類名称, コード, 名称}
            row102Row.ItemArray = columnValuesArray
            Me.Rows.Add(row102Row)
            Return row102Row
        End Function
        
        ''' <summary>
        ''' Rows.Find needs a primary key on the table; the two values are matched in key order,
        ''' 種類コード then コード, and Nothing is returned when no row matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy種類コードコード(ByVal 種類コード As Integer, ByVal コード As Integer) As m102Row
            Return CType(Me.Rows.Find(New Object() {種類コード, コード}),m102Row)
        End Function
        
        ''' <summary>
        ''' Enables For Each over the table, yielding the row objects held in Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base copies the schema into the instance from CreateInstance; InitVars then rebinds
        ''' the column fields to the clone's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As m102DataTable = CType(MyBase.Clone,m102DataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning the typed class lets base Clone and Copy produce an m102DataTable, so the cast
        ''' in Clone holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New m102DataTable()
        End Function
        
        ''' <summary>
        ''' Looks every column up by name; a missing name leaves its field Nothing, so this must run
        ''' after the columns exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column種類コード = MyBase.Columns("種類コード")
            Me.column種類名称 = MyBase.Columns("種類名称")
            Me.columnコード = MyBase.Columns("コード")
            Me.column名称 = MyBase.Columns("名称")
        End Sub
        
    End Class
    
End Class
