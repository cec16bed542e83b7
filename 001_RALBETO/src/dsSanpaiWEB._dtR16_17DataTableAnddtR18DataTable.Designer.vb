Option Strict Off
Option Explicit On

Partial Public Class dsSanpaiWEB
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _dtR16_17DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event _dtR16_17RowChanged As _dtR16_17RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event _dtR16_17RowDeleting As _dtR16_17RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event _dtR16_17RowDeleted As _dtR16_17RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add_dtR16_17Row(ByVal row As _dtR16_17Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add_dtR16_17Row(ByVal LayoutNo As String, ByVal FuncNo As Integer, ByVal Comp As Integer, ByVal From As String, ByVal _To As String, ByVal Col06 As Integer, ByVal Col07 As Integer, ByVal Col08 As Integer, ByVal Col09 As Integer, ByVal Col10 As Integer, ByVal Col11 As Integer, ByVal Col12 As Integer, ByVal Col13 As Integer, ByVal Col14 As Integer, ByVal Col15 As Integer, ByVal Col16 As Integer, ByVal Col17 As Integer) As _dtR16_17Row
            Dim rowdtR16_17Row As _dtR16_17Row = CType(Me.NewRow,_dtR16_17Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, LayoutNo, FuncNo, Comp, From, _To, Col06, Col07, Col08, Col09, Col10, Col11, Col12, Col13, Col14, Col15, Col16, Col17}
            rowdtR16_17Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtR16_17Row)
            Return rowdtR16_17Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByAutoNum(ByVal AutoNum As Integer) As _dtR16_17Row
            Return CType(Me.Rows.Find(New Object() {AutoNum}),_dtR16_17Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _dtR16_17DataTable = CType(MyBase.Clone,_dtR16_17DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _dtR16_17DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAutoNum = MyBase.Columns("AutoNum")
            Me.columnLayoutNo = MyBase.Columns("LayoutNo")
            Me.columnFuncNo = MyBase.Columns("FuncNo")
            Me.columnComp = MyBase.Columns("Comp")
            Me.columnFrom = MyBase.Columns("From")
            Me.columnTo = MyBase.Columns("To")
            Me.columnCol06 = MyBase.Columns("Col06")
            Me.columnCol07 = MyBase.Columns("Col07")
            Me.columnCol08 = MyBase.Columns("Col08")
            Me.columnCol09 = MyBase.Columns("Col09")
            Me.columnCol10 = MyBase.Columns("Col10")
            Me.columnCol11 = MyBase.Columns("Col11")
            Me.columnCol12 = MyBase.Columns("Col12")
            Me.columnCol13 = MyBase.Columns("Col13")
            Me.columnCol14 = MyBase.Columns("Col14")
            Me.columnCol15 = MyBase.Columns("Col15")
            Me.columnCol16 = MyBase.Columns("Col16")
            Me.columnCol17 = MyBase.Columns("Col17")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAutoNum = New Global.System.Data.DataColumn("AutoNum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoNum)
            Me.columnLayoutNo = New Global.System.Data.DataColumn("LayoutNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLayoutNo)
            Me.columnFuncNo = New Global.System.Data.DataColumn("FuncNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFuncNo)
            Me.columnComp = New Global.System.Data.DataColumn("Comp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComp)
            Me.columnFrom = New Global.System.Data.DataColumn("From", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrom)
            Me.columnTo = New Global.System.Data.DataColumn("To", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnTo.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "ToColumn")
            Me.columnTo.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnTo")
            Me.columnTo.ExtendedProperties.Add("Generator_UserColumnName", "To")
            MyBase.Columns.Add(Me.columnTo)
            Me.columnCol06 = New Global.System.Data.DataColumn("Col06", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCol06)
            Me.columnCol07 = New Global.System.Data.DataColumn("Col07", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCol07)
            Me.columnCol08 = New Global.System.Data.DataColumn("Col08", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCol08)
            Me.columnCol09 = New Global.System.Data.DataColumn("Col09", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCol09)
            Me.columnCol10 = New Global.System.Data.DataColumn("Col10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCol10)
            Me.columnCol11 = New Global.System.Data.DataColumn("Col11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCol11)
            Me.columnCol12 = New Global.System.Data.DataColumn("Col12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCol12)
            Me.columnCol13 = New Global.System.Data.DataColumn("Col13", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCol13)
            Me.columnCol14 = New Global.System.Data.DataColumn("Col14", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCol14)
            Me.columnCol15 = New Global.System.Data.DataColumn("Col15", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCol15)
            Me.columnCol16 = New Global.System.Data.DataColumn("Col16", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCol16)
            Me.columnCol17 = New Global.System.Data.DataColumn("Col17", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCol17)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAutoNum}, true))
            Me.columnAutoNum.AutoIncrement = true
            Me.columnAutoNum.AutoIncrementSeed = 1
            Me.columnAutoNum.AllowDBNull = false
            Me.columnAutoNum.ReadOnly = true
            Me.columnAutoNum.Unique = true
            Me.columnLayoutNo.DefaultValue = CType("",String)
            Me.columnLayoutNo.MaxLength = 3
            Me.columnFuncNo.DefaultValue = CType(0,Integer)
            Me.columnComp.DefaultValue = CType(0,Integer)
            Me.columnFrom.DefaultValue = CType("",String)
            Me.columnFrom.MaxLength = 8
            Me.columnTo.DefaultValue = CType("",String)
            Me.columnTo.MaxLength = 8
            Me.columnCol06.DefaultValue = CType(-1,Integer)
            Me.columnCol07.DefaultValue = CType(-1,Integer)
            Me.columnCol08.DefaultValue = CType(-1,Integer)
            Me.columnCol09.DefaultValue = CType(-1,Integer)
            Me.columnCol10.DefaultValue = CType(-1,Integer)
            Me.columnCol11.DefaultValue = CType(-1,Integer)
            Me.columnCol12.DefaultValue = CType(-1,Integer)
            Me.columnCol13.DefaultValue = CType(-1,Integer)
            Me.columnCol14.DefaultValue = CType(-1,Integer)
            Me.columnCol15.DefaultValue = CType(-1,Integer)
            Me.columnCol16.DefaultValue = CType(-1,Integer)
            Me.columnCol17.DefaultValue = CType(-1,Integer)
            Me.ExtendedProperties.Add("Generator_TableVarName", "_tabledtR16_17")
            Me.ExtendedProperties.Add("Generator_UserTableName", "dtR16-17")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New_dtR16_17Row() As _dtR16_17Row
            Return CType(Me.NewRow,_dtR16_17Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _dtR16_17Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_dtR16_17Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._dtR16_17RowChangedEvent) Is Nothing) Then
                RaiseEvent _dtR16_17RowChanged(Me, New _dtR16_17RowChangeEvent(CType(e.Row,_dtR16_17Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._dtR16_17RowChangingEvent) Is Nothing) Then
                RaiseEvent _dtR16_17RowChanging(Me, New _dtR16_17RowChangeEvent(CType(e.Row,_dtR16_17Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._dtR16_17RowDeletedEvent) Is Nothing) Then
                RaiseEvent _dtR16_17RowDeleted(Me, New _dtR16_17RowChangeEvent(CType(e.Row,_dtR16_17Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._dtR16_17RowDeletingEvent) Is Nothing) Then
                RaiseEvent _dtR16_17RowDeleting(Me, New _dtR16_17RowChangeEvent(CType(e.Row,_dtR16_17Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove_dtR16_17Row(ByVal row As _dtR16_17Row)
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
            attribute2.FixedValue = "_dtR16_17DataTable"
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
    Partial Public Class dtR18DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAutoNum As Global.System.Data.DataColumn
        
        Private columnLayoutNo As Global.System.Data.DataColumn
        
        Private columnKinouNo As Global.System.Data.DataColumn
        
        Private columnMno As Global.System.Data.DataColumn
        
        Private columnManiKbn As Global.System.Data.DataColumn
        
        Private columnHagre As Global.System.Data.DataColumn
        
        Private columnMdate As Global.System.Data.DataColumn
        
        Private columnUnpanEndFlg As Global.System.Data.DataColumn
        
        Private columnSyobunEndFlg As Global.System.Data.DataColumn
        
        Private columnSaisyuEndFlg As Global.System.Data.DataColumn
        
        Private columnKakinDay As Global.System.Data.DataColumn
        
        Private columnTourokuDay As Global.System.Data.DataColumn
        
        Private columnUnpanEndDay As Global.System.Data.DataColumn
        
        Private columnSaisyuEndDay As Global.System.Data.DataColumn
        
        Private columnYoyakuEndDay As Global.System.Data.DataColumn
        
        Private columnSyobunEndKbn As Global.System.Data.DataColumn
        
        Private columnHedino As Global.System.Data.DataColumn
        
        Private columnHname As Global.System.Data.DataColumn
        
        Private columnHyno As Global.System.Data.DataColumn
        
        Private columnHadr1 As Global.System.Data.DataColumn
        
        Private columnHadr2 As Global.System.Data.DataColumn
        
        Private columnHadr3 As Global.System.Data.DataColumn
        
        Private columnHadr4 As Global.System.Data.DataColumn
        
        Private columnHtel As Global.System.Data.DataColumn
        
        Private columnHfax As Global.System.Data.DataColumn
        
        Private columnJname As Global.System.Data.DataColumn
        
        Private columnJyno As Global.System.Data.DataColumn
        
        Private columnJadr1 As Global.System.Data.DataColumn
        
        Private columnJadr2 As Global.System.Data.DataColumn
        
        Private columnJadr3 As Global.System.Data.DataColumn
        
        Private columnJadr4 As Global.System.Data.DataColumn
        
        Private columnJtel As Global.System.Data.DataColumn
        
        Private columnTouroku As Global.System.Data.DataColumn
        
        Private columnHikiwata As Global.System.Data.DataColumn
        
        Private columnLkind As Global.System.Data.DataColumn
        
        Private columnMkind As Global.System.Data.DataColumn
        
        Private columnSkind As Global.System.Data.DataColumn
        
        Private columnTkind As Global.System.Data.DataColumn
        
        Private columnBunName As Global.System.Data.DataColumn
        
        Private columnKindName As Global.System.Data.DataColumn
        
        Private columnNameName As Global.System.Data.DataColumn
        
        Private columnQuant As Global.System.Data.DataColumn
        
        Private columnUnCode As Global.System.Data.DataColumn
        
        Private columnKakuCode As Global.System.Data.DataColumn
        
        Private columnKakuQuant As Global.System.Data.DataColumn
        
        Private columnKakuUncd As Global.System.Data.DataColumn
        
        Private columnFgCode As Global.System.Data.DataColumn
        
        Private columnFgName As Global.System.Data.DataColumn
        
        Private columnFgQuant As Global.System.Data.DataColumn
        
        Private columnSJedino As Global.System.Data.DataColumn
        
        Private columnSJname As Global.System.Data.DataColumn
        
        Private columnSJyno As Global.System.Data.DataColumn
        
        Private columnSJadr1 As Global.System.Data.DataColumn
        
        Private columnSJadr2 As Global.System.Data.DataColumn
        
        Private columnSJadr3 As Global.System.Data.DataColumn
        
        Private columnSJadr4 As Global.System.Data.DataColumn
        
        Private columnSJtel As Global.System.Data.DataColumn
        
        Private columnSJfax As Global.System.Data.DataColumn
        
        Private columnSJlno As Global.System.Data.DataColumn
        
        Private columnSJ2edino As Global.System.Data.DataColumn
        
        Private columnSJ2name As Global.System.Data.DataColumn
        
        Private columnSJ2yno As Global.System.Data.DataColumn
        
        Private columnSJ2adr1 As Global.System.Data.DataColumn
        
        Private columnSJ2adr2 As Global.System.Data.DataColumn
        
        Private columnSJ2adr3 As Global.System.Data.DataColumn
        
        Private columnSJ2adr4 As Global.System.Data.DataColumn
        
        Private columnSJ2tel As Global.System.Data.DataColumn
        
        Private columnSJ2fax As Global.System.Data.DataColumn
        
        Private columnSJ2lno As Global.System.Data.DataColumn
        
        Private columnShCode As Global.System.Data.DataColumn
        
        Private columnShName As Global.System.Data.DataColumn
        
        Private columnSagre As Global.System.Data.DataColumn
        
        Private columnSdate As Global.System.Data.DataColumn
        
        Private columnLdate As Global.System.Data.DataColumn
        
        Private columnSquant As Global.System.Data.DataColumn
        
        Private columnSuncode As Global.System.Data.DataColumn
        
        Private columnSunpan As Global.System.Data.DataColumn
        
        Private columnSsyaryou As Global.System.Data.DataColumn
        
        Private columnShoukoku As Global.System.Data.DataColumn
        
        Private columnStanto As Global.System.Data.DataColumn
        
        Private columnShoukokuDay As Global.System.Data.DataColumn
        
        Private columnSmemo As Global.System.Data.DataColumn
        
        Private columnYoyakuKengen As Global.System.Data.DataColumn
        
        Private columnSaisyuKisai As Global.System.Data.DataColumn
        
        Private columnTyukanKanri As Global.System.Data.DataColumn
        
        Private columnSSdate As Global.System.Data.DataColumn
        
        Private columnSaisyuDay As Global.System.Data.DataColumn
        
        Private columnSyuseiDay As Global.System.Data.DataColumn
        
        Private columnDeleteFlg As Global.System.Data.DataColumn
        
        Private columnDeleteDay As Global.System.Data.DataColumn
        
        Private columnLastDay As Global.System.Data.DataColumn
        
        Private columnR02cnt As Global.System.Data.DataColumn
        
        Private columnR19cnt As Global.System.Data.DataColumn
        
        Private columnR04cnt As Global.System.Data.DataColumn
        
        Private columnR13cnt As Global.System.Data.DataColumn
        
        Private columnR05cnt As Global.System.Data.DataColumn
        
        Private columnR06cnt As Global.System.Data.DataColumn
        
        Private columnR08cnt As Global.System.Data.DataColumn
        
        Private columnR32cnt As Global.System.Data.DataColumn
        
        Private columnOther1 As Global.System.Data.DataColumn
        
        Private columnOther2 As Global.System.Data.DataColumn
        
        Private columnOther3 As Global.System.Data.DataColumn
        
        Private columnErrCnt As Global.System.Data.DataColumn
        
        Private columnweb_KeyNum As Global.System.Data.DataColumn
        
        Private columnweb_KindCode As Global.System.Data.DataColumn
        
        Private columnweb_NameCode As Global.System.Data.DataColumn
        
        Private columnweb_FgCode As Global.System.Data.DataColumn
        
        Private columnweb_UnCode As Global.System.Data.DataColumn
        
        Private columnweb_CoCode As Global.System.Data.DataColumn
        
        Private columnweb_ShCode As Global.System.Data.DataColumn
        
        Private columnweb_Ukbn As Global.System.Data.DataColumn
        
        Private columnweb_hUnCode As Global.System.Data.DataColumn
        
        Private columnweb_sUnCode As Global.System.Data.DataColumn
        
        Private columnweb_ShiroNumber As Global.System.Data.DataColumn
        
        Private columnweb_KingNumber As Global.System.Data.DataColumn
        
        Private columndb_Hcode As Global.System.Data.DataColumn
        
        Private columndb_Hname As Global.System.Data.DataColumn
        
        Private columndb_Jcode As Global.System.Data.DataColumn
        
        Private columndb_Jname As Global.System.Data.DataColumn
        
        Private columndb_Scode As Global.System.Data.DataColumn
        
        Private columndb_Sname As Global.System.Data.DataColumn
        
        Private columndb_SJcode As Global.System.Data.DataColumn
        
        Private columndb_SJname As Global.System.Data.DataColumn
        
        Private columndb_ManiKbn As Global.System.Data.DataColumn
        
        Private columndb_ManiKbnName As Global.System.Data.DataColumn
        
        Private columndb_KindCode As Global.System.Data.DataColumn
        
        Private columndb_KindName As Global.System.Data.DataColumn
        
        Private columndb_NameCode As Global.System.Data.DataColumn
        
        Private columndb_NameName As Global.System.Data.DataColumn
        
        Private columndb_UnCode As Global.System.Data.DataColumn
        
        Private columndb_UnName As Global.System.Data.DataColumn
        
        Private columndb_FgCode As Global.System.Data.DataColumn
        
        Private columndb_FgName As Global.System.Data.DataColumn
        
        Private columndb_CoCode As Global.System.Data.DataColumn
        
        Private columndb_CoName As Global.System.Data.DataColumn
        
        Private columndb_ShCode As Global.System.Data.DataColumn
        
        Private columndb_ShName As Global.System.Data.DataColumn
        
        Private columndb_Slno As Global.System.Data.DataColumn
        
        Private columndb_sUnCode As Global.System.Data.DataColumn
        
        Private columndb_sUnName As Global.System.Data.DataColumn
        
        Private columnErrFlg As Global.System.Data.DataColumn
        
        Private columnErrKbn As Global.System.Data.DataColumn
        
        Private columnWarnKbn As Global.System.Data.DataColumn
        
        Private columnManiErr As Global.System.Data.DataColumn
        
        Private columnbJwCsv As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtR18"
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
        
    End Class
    
End Class
