Option Strict Off
Option Explicit On

Partial Public Class dsSanpaiWEB
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtR13DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAutoNum As Global.System.Data.DataColumn
        
        Private columnLayoutNo As Global.System.Data.DataColumn
        
        Private columnKinouNo As Global.System.Data.DataColumn
        
        Private columnSSname As Global.System.Data.DataColumn
        
        Private columnSSyno As Global.System.Data.DataColumn
        
        Private columnSSadr1 As Global.System.Data.DataColumn
        
        Private columnSSadr2 As Global.System.Data.DataColumn
        
        Private columnSSadr3 As Global.System.Data.DataColumn
        
        Private columnSSadr4 As Global.System.Data.DataColumn
        
        Private columnSStel As Global.System.Data.DataColumn
        
        Private columnSSdate As Global.System.Data.DataColumn
        
        Private columnErrCnt As Global.System.Data.DataColumn
        
        Private columnweb_KeyNum As Global.System.Data.DataColumn
        
        Private columnweb_Mno As Global.System.Data.DataColumn
        
        Private columndb_SScode As Global.System.Data.DataColumn
        
        Private columndb_SSname As Global.System.Data.DataColumn
        
        Private columndb_SSjcode As Global.System.Data.DataColumn
        
        Private columndb_SSjname As Global.System.Data.DataColumn
        
        Private columnErrFlg As Global.System.Data.DataColumn
        
        Private columndb_useSs_snote As Global.System.Data.DataColumn
        
        Private columndb_ss_snote As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAutoNum = New Global.System.Data.DataColumn("AutoNum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoNum)
            Me.columnLayoutNo = New Global.System.Data.DataColumn("LayoutNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLayoutNo)
            Me.columnKinouNo = New Global.System.Data.DataColumn("KinouNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinouNo)
            Me.columnSSname = New Global.System.Data.DataColumn("SSname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSname)
            Me.columnSSyno = New Global.System.Data.DataColumn("SSyno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSyno)
            Me.columnSSadr1 = New Global.System.Data.DataColumn("SSadr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSadr1)
            Me.columnSSadr2 = New Global.System.Data.DataColumn("SSadr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSadr2)
            Me.columnSSadr3 = New Global.System.Data.DataColumn("SSadr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSadr3)
            Me.columnSSadr4 = New Global.System.Data.DataColumn("SSadr4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSadr4)
            Me.columnSStel = New Global.System.Data.DataColumn("SStel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSStel)
            Me.columnSSdate = New Global.System.Data.DataColumn("SSdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSdate)
            Me.columnErrCnt = New Global.System.Data.DataColumn("ErrCnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrCnt)
            Me.columnweb_KeyNum = New Global.System.Data.DataColumn("web_KeyNum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnweb_KeyNum)
            Me.columnweb_Mno = New Global.System.Data.DataColumn("web_Mno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnweb_Mno)
            Me.columndb_SScode = New Global.System.Data.DataColumn("db_SScode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_SScode)
            Me.columndb_SSname = New Global.System.Data.DataColumn("db_SSname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_SSname)
            Me.columndb_SSjcode = New Global.System.Data.DataColumn("db_SSjcode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_SSjcode)
            Me.columndb_SSjname = New Global.System.Data.DataColumn("db_SSjname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_SSjname)
            Me.columnErrFlg = New Global.System.Data.DataColumn("ErrFlg", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrFlg)
            Me.columndb_useSs_snote = New Global.System.Data.DataColumn("db_useSs_snote", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_useSs_snote)
            Me.columndb_ss_snote = New Global.System.Data.DataColumn("db_ss_snote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_ss_snote)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAutoNum}, true))
            Me.columnAutoNum.AutoIncrement = true
            Me.columnAutoNum.AutoIncrementSeed = 1
            Me.columnAutoNum.AllowDBNull = false
            Me.columnAutoNum.ReadOnly = true
            Me.columnAutoNum.Unique = true
            Me.columnLayoutNo.DefaultValue = CType("", String)
            Me.columnLayoutNo.MaxLength = 3
            Me.columnKinouNo.DefaultValue = CType(0,Integer)
            Me.columnSSname.DefaultValue = CType("",String)
            Me.columnSSname.MaxLength = 120
            Me.columnSSyno.DefaultValue = CType("",String)
            Me.columnSSyno.MaxLength = 8
            Me.columnSSadr1.DefaultValue = CType("",String)
            Me.columnSSadr1.MaxLength = 8
            Me.columnSSadr2.DefaultValue = CType("",String)
            Me.columnSSadr2.MaxLength = 40
            Me.columnSSadr3.DefaultValue = CType("",String)
            Me.columnSSadr3.MaxLength = 80
            Me.columnSSadr4.DefaultValue = CType("",String)
            Me.columnSSadr4.MaxLength = 100
            Me.columnSStel.DefaultValue = CType("",String)
            Me.columnSStel.MaxLength = 15
            Me.columnSSdate.DefaultValue = CType("",String)
            Me.columnSSdate.MaxLength = 8
            Me.columnErrCnt.DefaultValue = CType(0,Integer)
            Me.columnweb_KeyNum.DefaultValue = CType(0,Integer)
            Me.columnweb_Mno.DefaultValue = CType(0,Decimal)
            Me.columndb_SScode.DefaultValue = CType(0,Integer)
            Me.columndb_SSname.DefaultValue = CType("",String)
            Me.columndb_SSname.MaxLength = 64
            Me.columndb_SSjcode.DefaultValue = CType(0,Integer)
            Me.columndb_SSjname.DefaultValue = CType("",String)
            Me.columndb_SSjname.MaxLength = 64
            Me.columnErrFlg.DefaultValue = CType(false,Boolean)
            Me.columndb_useSs_snote.DefaultValue = CType(false,Boolean)
            Me.columndb_ss_snote.DefaultValue = CType("",String)
            Me.columndb_ss_snote.MaxLength = 256
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewdtR13Row() As dtR13Row
            Return CType(Me.NewRow,dtR13Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtR13Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtR13Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtR13RowChangedEvent) Is Nothing) Then
                RaiseEvent dtR13RowChanged(Me, New dtR13RowChangeEvent(CType(e.Row,dtR13Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtR13RowChangingEvent) Is Nothing) Then
                RaiseEvent dtR13RowChanging(Me, New dtR13RowChangeEvent(CType(e.Row,dtR13Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtR13RowDeletedEvent) Is Nothing) Then
                RaiseEvent dtR13RowDeleted(Me, New dtR13RowChangeEvent(CType(e.Row,dtR13Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtR13RowDeletingEvent) Is Nothing) Then
                RaiseEvent dtR13RowDeleting(Me, New dtR13RowChangeEvent(CType(e.Row,dtR13Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovedtR13Row(ByVal row As dtR13Row)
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
            attribute2.FixedValue = "dtR13DataTable"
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
    Partial Public Class dtR05DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAutoNum As Global.System.Data.DataColumn
        
        Private columnLayoutNo As Global.System.Data.DataColumn
        
        Private columnKinouNo As Global.System.Data.DataColumn
        
        Private columnRenNo As Global.System.Data.DataColumn
        
        Private columnRenNum As Global.System.Data.DataColumn
        
        Private columnErrCnt As Global.System.Data.DataColumn
        
        Private columnweb_KeyNum As Global.System.Data.DataColumn
        
        Private columnweb_Mno As Global.System.Data.DataColumn
        
        Private columnErrFlg As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtR05"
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
        Public ReadOnly Property AutoNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LayoutNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLayoutNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinouNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinouNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RenNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RenNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ErrCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErrCnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property web_KeyNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnweb_KeyNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property web_MnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnweb_Mno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ErrFlgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErrFlg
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtR05Row
            Get
                Return CType(Me.Rows(index),dtR05Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtR05RowChanging As dtR05RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtR05RowChanged As dtR05RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtR05RowDeleting As dtR05RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtR05RowDeleted As dtR05RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AdddtR05Row(ByVal row As dtR05Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AdddtR05Row(ByVal LayoutNo As String, ByVal KinouNo As Integer, ByVal RenNo As Integer, ByVal RenNum As String, ByVal ErrCnt As Integer, ByVal web_KeyNum As Integer, ByVal web_Mno As Decimal, ByVal ErrFlg As Boolean) As dtR05Row
            Dim row1 As dtR05Row = CType(Me.NewRow,dtR05Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, LayoutNo, KinouNo, RenNo, RenNum, ErrCnt, web_KeyNum, web_Mno, ErrFlg}
            row1.ItemArray = columnValuesArray
            Me.Rows.Add(row1)
            Return row1
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByAutoNum(ByVal AutoNum As Integer) As dtR05Row
            Return CType(Me.Rows.Find(New Object() {AutoNum}),dtR05Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtR05DataTable = CType(MyBase.Clone,dtR05DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtR05DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAutoNum = MyBase.Columns("AutoNum")
            Me.columnLayoutNo = MyBase.Columns("LayoutNo")
            Me.columnKinouNo = MyBase.Columns("KinouNo")
            Me.columnRenNo = MyBase.Columns("RenNo")
            Me.columnRenNum = MyBase.Columns("RenNum")
            Me.columnErrCnt = MyBase.Columns("ErrCnt")
            Me.columnweb_KeyNum = MyBase.Columns("web_KeyNum")
            Me.columnweb_Mno = MyBase.Columns("web_Mno")
            Me.columnErrFlg = MyBase.Columns("ErrFlg")
        End Sub
        
    End Class
    
End Class
