Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.ComponentModel
Imports System.Diagnostics

Partial Public Class dsAspGrid
    Inherits DataSet
    
    Partial Public Class COMP_DATADataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        Private columnコード As DataColumn
        
        Private column２次登録番号 As DataColumn
        
        Private column２次交付日 As DataColumn
        
        Private column２次交付番号 As DataColumn
        
        Private column１次登録番号 As DataColumn
        
        Private column１次交付日 As DataColumn
        
        Private column１次交付番号 As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As COMP_DATARow
            Get
                Return CType(Me.Rows(index),COMP_DATARow)
            End Get
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event COMP_DATARowChanging As COMP_DATARowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event COMP_DATARowChanged As COMP_DATARowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event COMP_DATARowDeleting As COMP_DATARowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event COMP_DATARowDeleted As COMP_DATARowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCOMP_DATARow(ByVal row As COMP_DATARow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCOMP_DATARow( _
                    ByVal _２次登録番号 As Integer,  _
                    ByVal _２次交付日 As Date,  _
                    ByVal _２次交付番号 As Decimal,  _
                    ByVal _１次登録番号 As Integer,  _
                    ByVal _１次交付日 As Date,  _
                    ByVal _１次交付番号 As Decimal) As COMP_DATARow
            Dim rowCOMP_DATARow As COMP_DATARow = CType(Me.NewRow,COMP_DATARow)
            Dim columnValuesArray() As Object = New Object() {Nothing, _２次登録番号, _２次交付日, _２次交付番号, _１次登録番号, _１次交付日, _１次交付番号}
            rowCOMP_DATARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCOMP_DATARow)
            Return rowCOMP_DATARow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByコード(ByVal コード As Integer) As COMP_DATARow
            Return CType(Me.Rows.Find(New Object() {コード}),COMP_DATARow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As COMP_DATADataTable = CType(MyBase.Clone,COMP_DATADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New COMP_DATADataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnコード = MyBase.Columns("コード")
            Me.column２次登録番号 = MyBase.Columns("２次登録番号")
            Me.column２次交付日 = MyBase.Columns("２次交付日")
            Me.column２次交付番号 = MyBase.Columns("２次交付番号")
            Me.column１次登録番号 = MyBase.Columns("１次登録番号")
            Me.column１次交付日 = MyBase.Columns("１次交付日")
            Me.column１次交付番号 = MyBase.Columns("１次交付番号")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnコード = New DataColumn("コード", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnコード)
            Me.column２次登録番号 = New DataColumn("２次登録番号", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.column２次登録番号.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column２次登録番号")
            Me.column２次登録番号.ExtendedProperties.Add("Generator_UserColumnName", "２次登録番号")
            MyBase.Columns.Add(Me.column２次登録番号)
            Me.column２次交付日 = New DataColumn("２次交付日", GetType(Date), Nothing, System.Data.MappingType.Element)
            Me.column２次交付日.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column２次交付日")
            Me.column２次交付日.ExtendedProperties.Add("Generator_UserColumnName", "２次交付日")
            MyBase.Columns.Add(Me.column２次交付日)
            Me.column２次交付番号 = New DataColumn("２次交付番号", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.column２次交付番号.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column２次交付番号")
            Me.column２次交付番号.ExtendedProperties.Add("Generator_UserColumnName", "２次交付番号")
            MyBase.Columns.Add(Me.column２次交付番号)
            Me.column１次登録番号 = New DataColumn("１次登録番号", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.column１次登録番号.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column１次登録番号")
            Me.column１次登録番号.ExtendedProperties.Add("Generator_UserColumnName", "１次登録番号")
            MyBase.Columns.Add(Me.column１次登録番号)
            Me.column１次交付日 = New DataColumn("１次交付日", GetType(Date), Nothing, System.Data.MappingType.Element)
            Me.column１次交付日.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column１次交付日")
            Me.column１次交付日.ExtendedProperties.Add("Generator_UserColumnName", "１次交付日")
            MyBase.Columns.Add(Me.column１次交付日)
            Me.column１次交付番号 = New DataColumn("１次交付番号", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.column１次交付番号.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column１次交付番号")
            Me.column１次交付番号.ExtendedProperties.Add("Generator_UserColumnName", "１次交付番号")
            MyBase.Columns.Add(Me.column１次交付番号)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnコード}, true))
            Me.columnコード.AutoIncrement = true
            Me.columnコード.AutoIncrementSeed = -1
            Me.columnコード.AutoIncrementStep = -1
            Me.columnコード.AllowDBNull = false
            Me.columnコード.ReadOnly = true
            Me.columnコード.Unique = true
            Me.column２次交付日.ReadOnly = true
            Me.column２次交付番号.ReadOnly = true
            Me.column１次交付日.ReadOnly = true
            Me.column１次交付番号.ReadOnly = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCOMP_DATARow() As COMP_DATARow
            Return CType(Me.NewRow,COMP_DATARow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New COMP_DATARow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(COMP_DATARow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.COMP_DATARowChangedEvent) Is Nothing) Then
                RaiseEvent COMP_DATARowChanged(Me, New COMP_DATARowChangeEvent(CType(e.Row,COMP_DATARow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.COMP_DATARowChangingEvent) Is Nothing) Then
                RaiseEvent COMP_DATARowChanging(Me, New COMP_DATARowChangeEvent(CType(e.Row,COMP_DATARow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.COMP_DATARowDeletedEvent) Is Nothing) Then
                RaiseEvent COMP_DATARowDeleted(Me, New COMP_DATARowChangeEvent(CType(e.Row,COMP_DATARow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.COMP_DATARowDeletingEvent) Is Nothing) Then
                RaiseEvent COMP_DATARowDeleting(Me, New COMP_DATARowChangeEvent(CType(e.Row,COMP_DATARow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveCOMP_DATARow(ByVal row As COMP_DATARow)
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsAspGrid = New dsAspGrid
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "COMP_DATADataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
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
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class m01tantoDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        Private columnコード As DataColumn
        
        Private column排出コード As DataColumn
        
        Private column排出名称 As DataColumn
        
        Private column所属 As DataColumn
        
        Private column名称 As DataColumn
        
        Private column電子メール As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "m01tanto"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property コードColumn() As DataColumn
            Get
                Return Me.columnコード
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 排出コードColumn() As DataColumn
            Get
                Return Me.column排出コード
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 排出名称Column() As DataColumn
            Get
                Return Me.column排出名称
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 所属Column() As DataColumn
            Get
                Return Me.column所属
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 名称Column() As DataColumn
            Get
                Return Me.column名称
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 電子メールColumn() As DataColumn
            Get
                Return Me.column電子メール
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As m01tantoRow
            Get
                Return CType(Me.Rows(index),m01tantoRow)
            End Get
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event m01tantoRowChanging As m01tantoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event m01tantoRowChanged As m01tantoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event m01tantoRowDeleting As m01tantoRowChangeEventHandler
        
    End Class
    
End Class
