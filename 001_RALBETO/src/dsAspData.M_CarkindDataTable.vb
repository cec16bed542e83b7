' Defines typed DataTable classes nested in the dsAspData DataSet: the delete events, row removal
' and schema provider of m05DataTable, the complete M_CarkindDataTable with eight typed columns
' keyed on k_code, and an msdataKindDataTable class with no members. M_CarkindDataTable builds its
' columns in InitClass when constructed directly. After deserialization or Clone it rebinds its
' column fields with InitVars, which looks columns up by name, so the name strings in both methods
' must agree. Base DataTable row events are passed on as typed events that carry the cast row. XML
' serialization calls GetTypedTableSchema, through XmlSchemaProviderAttribute, to describe a table
' and to put the DataSet schema into the schema set once.
Option Strict Off
Option Explicit On

Partial Public Class dsAspData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class m05DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The base call runs first, so the untyped RowDeleted handlers run before the typed
        ''' m05RowDeleted handlers. The cast assumes every row in this table is an m05Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' VB names an event's delegate field by adding "Event" to the event name. Testing that
            ' field skips building the typed event argument when nothing is subscribed.
            If (Not (Me.m05RowDeletedEvent) Is Nothing) Then
                RaiseEvent m05RowDeleted(Me, New m05RowChangeEvent(CType(e.Row,m05Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the row is marked deleted, so handlers of m05RowDeleting still see the row
        ''' in its previous state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.m05RowDeletingEvent) Is Nothing) Then
                RaiseEvent m05RowDeleting(Me, New m05RowChangeEvent(CType(e.Row,m05Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted,
        ''' so no delete is left for a later update to send. Use row.Delete when the change must be
        ''' recorded.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removem05Row(ByVal row As m05Row)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds an open content type: any number of XML Schema elements followed by one required
        ''' diffgram element, with fixed attributes for the DataSet namespace and the table type
        ''' name. It also adds dsAspData's schema to xs, unless a schema with the same bytes is
        ''' already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A new dsAspData is created only to read its Namespace and its serializable schema.
            ' Nothing else uses it.
            Dim ds As dsAspData = New dsAspData
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' XmlSchemaAny expresses maxOccurs="unbounded" as Decimal.MaxValue.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 means exactly one diffgram element is
            ' expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' FixedValue requires the attribute, when present, to carry exactly this DataSet
            ' namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "m05DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A comparison is needed only when the set already holds schemas for this target
            ' namespace. Otherwise control goes straight to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1. Each candidate in the loop is
                    ' written into s2 and compared against it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 removes the bytes of the previous candidate, so its Length
                        ' reflects only the schema now being compared.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Candidates of a different length are skipped without reading any bytes.
                        ' For example, s1 at 1200 bytes and s2 at 1198 bytes never enter the byte
                        ' loop.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per test and stops at the end of s1
                            ' or at the first unequal pair. For example, with lengths of 5 and a
                            ' difference at index 2, the third read fails and leaves s1.Position
                            ' at 3.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1 has been read through to its length, the candidate counts as
                            ' the same schema.
                            If (s1.Position = s1.Length) Then
                                ' Returning here skips xs.Add, so repeated calls do not add a
                                ' second copy of the DataSet schema under the same namespace.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block also runs on the early Return inside the loop, so both
                    ' streams are closed on every exit path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema existed for the namespace or no candidate matched. Every
            ' later call for this DataSet then finds this schema and returns early.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M_CarkindDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Key column field. InitClass assigns it when the table is constructed, and InitVars
        ''' reassigns it after deserialization or Clone. k_codeColumn returns it, and it stays
        ''' Nothing until one of those methods has run.
        ''' </summary>
        Private columnk_code As Global.System.Data.DataColumn
        
        Private columnk_name As Global.System.Data.DataColumn
        
        Private columnlearn_cnt As Global.System.Data.DataColumn
        
        Private columnu_date As Global.System.Data.DataColumn
        
        Private columnu_tanto As Global.System.Data.DataColumn
        
        Private columnsms_id As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Holds the web_kbn column, the only column typed Short. AddM_CarkindRow takes its value
        ''' as a Short to match.
        ''' </summary>
        Private columnweb_kbn As Global.System.Data.DataColumn
        
        Private columnedi_k As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName is set before InitClass, and BeginInit/EndInit bracket the column and
        ''' constraint setup done there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_Carkind"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from another table and creates no columns.
        ''' table.DataSet must not be Nothing, because each comparison reads it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet. Settings it inherits are left to be inherited here as well.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString text, so two CultureInfo objects for the same
            ' culture name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores columns from the serialized data. InitVars then binds the
        ''' fields to those columns by name, and InitClass is not called because the columns already
        ''' exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property k_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnk_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property k_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnk_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property learn_cntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlearn_cnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property u_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnu_date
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
        Public ReadOnly Property ralbeto_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsms_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property web_kbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnweb_kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property edi_kColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnedi_k
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count. Browsable(false) hides it from designer property grids.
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
        ''' Indexes Rows by position and casts to the typed row. An index outside 0 to Count - 1
        ''' throws from the Rows indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_CarkindRow
            Get
                Return CType(Me.Rows(index),M_CarkindRow)
            End Get
        End Property
        
        ''' <summary>
        ''' This and the next three events are raised from the OnRowChanging, OnRowChanged,
        ''' OnRowDeleting and OnRowDeleted overrides below, each with an M_CarkindRowChangeEvent
        ''' built from the base arguments.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_CarkindRowChanging As M_CarkindRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_CarkindRowChanged As M_CarkindRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_CarkindRowDeleting As M_CarkindRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_CarkindRowDeleted As M_CarkindRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row created with NewM_CarkindRow. The row must not already belong to a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_CarkindRow(ByVal row As M_CarkindRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Fills a new row positionally through ItemArray, so the array order must match the column
        ''' order in InitClass: k_code, k_name, learn_cnt, u_date, u_tanto, ralbeto_id, web_kbn,
        ''' edi_k. The k_code uniqueness and the k_name length limit are enforced while the values
        ''' are stored and added. For example, calling it with k_code 3 when a row with k_code 3
        ''' already exists throws a ConstraintException, and no row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_CarkindRow(ByVal k_code As Integer, ByVal k_name As String, ByVal learn_cnt As Integer, ByVal u_date As Date, ByVal u_tanto As Integer, ByVal ralbeto_id As Integer, ByVal web_kbn As Short, ByVal edi_k As Integer) As M_CarkindRow
            Dim rowM_CarkindRow As M_CarkindRow = CType(Me.NewRow,M_CarkindRow)
            Dim columnValuesArray() As Object = New Object() {k_code, k_name, learn_cnt, u_date, u_tanto, ralbeto_id, web_kbn, edi_k}
            rowM_CarkindRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_CarkindRow)
            Return rowM_CarkindRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches on the primary key, which the constraint built in InitClass sets to
        ''' k_code. When no row matches, Find returns Nothing and this method returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByk_code(ByVal k_code As Integer) As M_CarkindRow
            Return CType(Me.Rows.Find(New Object() {k_code}),M_CarkindRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the Rows collection, so items arrive as Object and For Each code must cast
        ''' them to M_CarkindRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' InitVars runs on the copy so that its typed column fields and accessors refer to the
        ''' copy's own columns, found by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_CarkindDataTable = CType(MyBase.Clone,M_CarkindDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a fresh table of the same type, such as
        ''' during Clone, so copies stay M_CarkindDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_CarkindDataTable()
        End Function
        
        ''' <summary>
        ''' Each lookup is by column name and returns Nothing when no column has that name, so a
        ''' renamed column leaves its field and accessor returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Rebinding k_code by name keeps FindByk_code and the key accessor working after
            ' deserialization.
            Me.columnk_code = MyBase.Columns("k_code")
            Me.columnk_name = MyBase.Columns("k_name")
            Me.columnlearn_cnt = MyBase.Columns("learn_cnt")
            Me.columnu_date = MyBase.Columns("u_date")
            Me.columnu_tanto = MyBase.Columns("u_tanto")
            ' The field columnsms_id backs the "ralbeto_id" column, and ralbeto_idColumn returns
            ' it. A rename must change the field, the column name string and InitClass together.
            Me.columnsms_id = MyBase.Columns("ralbeto_id")
            Me.columnweb_kbn = MyBase.Columns("web_kbn")
            Me.columnedi_k = MyBase.Columns("edi_k")
        End Sub
        
        ''' <summary>
        ''' The order of Columns.Add here fixes each column's position, and AddM_CarkindRow relies
        ''' on that order when it assigns ItemArray.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Every column is created with no expression and MappingType.Element, so each value is
            ' written as a child element in XML.
            Me.columnk_code = New Global.System.Data.DataColumn("k_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk_code)
            Me.columnk_name = New Global.System.Data.DataColumn("k_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk_name)
            Me.columnlearn_cnt = New Global.System.Data.DataColumn("learn_cnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlearn_cnt)
            Me.columnu_date = New Global.System.Data.DataColumn("u_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnu_date)
            Me.columnu_tanto = New Global.System.Data.DataColumn("u_tanto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnu_tanto)
            ' The column name "ralbeto_id" differs from its field name. InitVars finds the column
            ' by this string, so both places must use the same text.
            Me.columnsms_id = New Global.System.Data.DataColumn("ralbeto_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsms_id)
            Me.columnweb_kbn = New Global.System.Data.DataColumn("web_kbn", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnweb_kbn)
            Me.columnedi_k = New Global.System.Data.DataColumn("edi_k", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedi_k)
            ' The final True argument makes this constraint the table's primary key on k_code,
            ' which Rows.Find in FindByk_code requires.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnk_code}, true))
            ' A k_code of DBNull is rejected. Because the key is also unique, each row needs a
            ' distinct, non-null k_code.
            Me.columnk_code.AllowDBNull = false
            Me.columnk_code.Unique = true
            ' k_name is the only String column. A value longer than 24 characters is rejected when
            ' it is stored in the row.
            Me.columnk_name.MaxLength = 24
        End Sub
        
        ''' <summary>
        ''' The returned row is detached. It joins Rows only after AddM_CarkindRow(row) or Rows.Add,
        ''' and until then Find and Count do not include it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_CarkindRow() As M_CarkindRow
            Return CType(Me.NewRow,M_CarkindRow)
        End Function
        
        ''' <summary>
        ''' NewRow on the base class creates rows through this override, which is why the casts to
        ''' M_CarkindRow in NewM_CarkindRow, Item and the event overrides succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_CarkindRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the row class to the base DataTable, which uses it to know which row type this
        ''' table holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_CarkindRow)
        End Function
        
        ''' <summary>
        ''' As in the other event overrides, the base handlers run first, and the typed event is
        ''' raised only when M_CarkindRowChanged has a subscriber.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_CarkindRowChangedEvent) Is Nothing) Then
                RaiseEvent M_CarkindRowChanged(Me, New M_CarkindRowChangeEvent(CType(e.Row,M_CarkindRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' An exception thrown from a handler here propagates to the code that changed the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_CarkindRowChangingEvent) Is Nothing) Then
                RaiseEvent M_CarkindRowChanging(Me, New M_CarkindRowChangeEvent(CType(e.Row,M_CarkindRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_CarkindRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_CarkindRowDeleted(Me, New M_CarkindRowChangeEvent(CType(e.Row,M_CarkindRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the row is marked deleted, so M_CarkindRowDeleting handlers can still read
        ''' the row's current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_CarkindRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_CarkindRowDeleting(Me, New M_CarkindRowChangeEvent(CType(e.Row,M_CarkindRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted, the same way Removem05Row does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_CarkindRow(ByVal row As M_CarkindRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Works as in m05DataTable and adds the same dsAspData schema to xs. Whichever table's
        ''' provider runs first adds that schema, and the byte comparison makes the later calls
        ''' return without adding it again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsAspData = New dsAspData
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            ' This fixed value has to match this class's name, M_CarkindDataTable, because it is
            ' the table type name written into the schema attribute.
            attribute2.FixedValue = "M_CarkindDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' xs.Schemas with a namespace argument returns only the schemas whose target
                    ' namespace equals the DataSet's, so only those are compared.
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
            ' Adds the DataSet schema to the caller's set. The returned type refers to the table
            ' through its fixed attributes and not by position.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class msdataKindDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
    End Class
    
End Class
