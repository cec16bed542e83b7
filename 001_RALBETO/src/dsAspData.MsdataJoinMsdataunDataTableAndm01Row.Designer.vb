Partial Public Class dsAspData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MsdataJoinMsdataunDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnkey_num As Global.System.Data.DataColumn
        
        Private columnkukan As Global.System.Data.DataColumn
        
        Private columnt_code As Global.System.Data.DataColumn
        
        Private columnt_l_no As Global.System.Data.DataColumn
        
        Private columnt_l_noto As Global.System.Data.DataColumn
        
        Private columntn_code As Global.System.Data.DataColumn
        
        Private columntp_code As Global.System.Data.DataColumn
        
        Private columnt_tanto As Global.System.Data.DataColumn
        
        Private columnt_date As Global.System.Data.DataColumn
        
        Private columnt_yuka As Global.System.Data.DataColumn
        
        Private columnt_yuka_un_code As Global.System.Data.DataColumn
        
        Private columntj_code As Global.System.Data.DataColumn
        
        Private columnb_date As Global.System.Data.DataColumn
        
        Private columnt_sha_code As Global.System.Data.DataColumn
        
        Private columnt_sharyou As Global.System.Data.DataColumn
        
        Private columnT_shasyu As Global.System.Data.DataColumn
        
        Private columnt_t_kbn As Global.System.Data.DataColumn
        
        Private columnt_yuka_kbn As Global.System.Data.DataColumn
        
        Private columntp_l_no As Global.System.Data.DataColumn
        
        Private columnt_quant As Global.System.Data.DataColumn
        
        Private columnt_un_code As Global.System.Data.DataColumn
        
        Private columnt_com_bikou As Global.System.Data.DataColumn
        
        Private columnu_date As Global.System.Data.DataColumn
        
        Private columnu_tanto As Global.System.Data.DataColumn
        
        Private columnm_no As Global.System.Data.DataColumn
        
        Private columnstyle As Global.System.Data.DataColumn
        
        Private columnlock_kbn As Global.System.Data.DataColumn
        
        Private columnlock_date As Global.System.Data.DataColumn
        
        Private columndairi As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MsdataJoinMsdataunRowChanging As MsdataJoinMsdataunRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MsdataJoinMsdataunRowChanged As MsdataJoinMsdataunRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MsdataJoinMsdataunRowDeleting As MsdataJoinMsdataunRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MsdataJoinMsdataunRowDeleted As MsdataJoinMsdataunRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnkey_num = New Global.System.Data.DataColumn("key_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkey_num)
            Me.columnkukan = New Global.System.Data.DataColumn("kukan", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkukan)
            Me.columnt_code = New Global.System.Data.DataColumn("t_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_code)
            Me.columnt_l_no = New Global.System.Data.DataColumn("t_l_no", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_l_no)
            Me.columnt_l_noto = New Global.System.Data.DataColumn("t_l_noto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_l_noto)
            Me.columntn_code = New Global.System.Data.DataColumn("tn_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntn_code)
            Me.columntp_code = New Global.System.Data.DataColumn("tp_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntp_code)
            Me.columnt_tanto = New Global.System.Data.DataColumn("t_tanto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_tanto)
            Me.columnt_date = New Global.System.Data.DataColumn("t_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_date)
            Me.columnt_yuka = New Global.System.Data.DataColumn("t_yuka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_yuka)
            Me.columnt_yuka_un_code = New Global.System.Data.DataColumn("t_yuka_un_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_yuka_un_code)
            Me.columntj_code = New Global.System.Data.DataColumn("tj_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntj_code)
            Me.columnb_date = New Global.System.Data.DataColumn("b_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb_date)
            Me.columnt_sha_code = New Global.System.Data.DataColumn("t_sha_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_sha_code)
            Me.columnt_sharyou = New Global.System.Data.DataColumn("t_sharyou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_sharyou)
            Me.columnT_shasyu = New Global.System.Data.DataColumn("T_shasyu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_shasyu)
            Me.columnt_t_kbn = New Global.System.Data.DataColumn("t_t_kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_t_kbn)
            Me.columnt_yuka_kbn = New Global.System.Data.DataColumn("t_yuka_kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_yuka_kbn)
            Me.columntp_l_no = New Global.System.Data.DataColumn("tp_l_no", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntp_l_no)
            Me.columnt_quant = New Global.System.Data.DataColumn("t_quant", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_quant)
            Me.columnt_un_code = New Global.System.Data.DataColumn("t_un_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_un_code)
            Me.columnt_com_bikou = New Global.System.Data.DataColumn("t_com_bikou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_com_bikou)
            Me.columnu_date = New Global.System.Data.DataColumn("u_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnu_date)
            Me.columnu_tanto = New Global.System.Data.DataColumn("u_tanto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnu_tanto)
            Me.columnm_no = New Global.System.Data.DataColumn("m_no", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_no)
            Me.columnstyle = New Global.System.Data.DataColumn("style", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstyle)
            Me.columnlock_kbn = New Global.System.Data.DataColumn("lock_kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlock_kbn)
            Me.columnlock_date = New Global.System.Data.DataColumn("lock_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlock_date)
            Me.columndairi = New Global.System.Data.DataColumn("dairi", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndairi)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnkey_num, Me.columnkukan}, true))
            Me.columnkey_num.AllowDBNull = false
            Me.columnkukan.AllowDBNull = false
            Me.columnt_tanto.MaxLength = 24
            Me.columnt_sharyou.MaxLength = 24
            Me.columnT_shasyu.MaxLength = 24
            Me.columnt_com_bikou.MaxLength = 256
            Me.columndairi.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMsdataJoinMsdataunRow() As MsdataJoinMsdataunRow
            Return CType(Me.NewRow,MsdataJoinMsdataunRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MsdataJoinMsdataunRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MsdataJoinMsdataunRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MsdataJoinMsdataunRowChangedEvent) Is Nothing) Then
                RaiseEvent MsdataJoinMsdataunRowChanged(Me, New MsdataJoinMsdataunRowChangeEvent(CType(e.Row,MsdataJoinMsdataunRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MsdataJoinMsdataunRowChangingEvent) Is Nothing) Then
                RaiseEvent MsdataJoinMsdataunRowChanging(Me, New MsdataJoinMsdataunRowChangeEvent(CType(e.Row,MsdataJoinMsdataunRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MsdataJoinMsdataunRowDeletedEvent) Is Nothing) Then
                RaiseEvent MsdataJoinMsdataunRowDeleted(Me, New MsdataJoinMsdataunRowChangeEvent(CType(e.Row,MsdataJoinMsdataunRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MsdataJoinMsdataunRowDeletingEvent) Is Nothing) Then
                RaiseEvent MsdataJoinMsdataunRowDeleting(Me, New MsdataJoinMsdataunRowChangeEvent(CType(e.Row,MsdataJoinMsdataunRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveMsdataJoinMsdataunRow(ByVal row As MsdataJoinMsdataunRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsAspData = New dsAspData()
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
            attribute2.FixedValue = "MsdataJoinMsdataunDataTable"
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
    Partial Public Class m01Row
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
        Public Property h_code() As Integer
            Get
                Return CType(Me(Me.tablem01.h_codeColumn),Integer)
            End Get
            Set
                Me(Me.tablem01.h_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kana() As String
            Get
                Try 
                    Return CType(Me(Me.tablem01.kanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm01' にある列 'kana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem01.kanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tablem01.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm01' にある列 'name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem01.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property y_no() As String
            Get
                Try 
                    Return CType(Me(Me.tablem01.y_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm01' にある列 'y_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem01.y_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property adr1() As String
            Get
                Try 
                    Return CType(Me(Me.tablem01.adr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm01' にある列 'adr1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem01.adr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property adr2() As String
            Get
                Try 
                    Return CType(Me(Me.tablem01.adr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm01' にある列 'adr2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem01.adr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tel() As String
            Get
                Try 
                    Return CType(Me(Me.tablem01.telColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm01' にある列 'tel' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem01.telColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fax() As String
            Get
                Try 
                    Return CType(Me(Me.tablem01.faxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm01' にある列 'fax' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem01.faxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m02_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablem01.m02_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm01' にある列 'm02_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem01.m02_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ord_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablem01.ord_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm01' にある列 'ord_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem01.ord_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ctrt_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablem01.ctrt_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm01' にある列 'ctrt_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem01.ctrt_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property usename_code1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablem01.usename_code1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm01' にある列 'usename_code1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem01.usename_code1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property usename_code2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablem01.usename_code2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm01' にある列 'usename_code2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem01.usename_code2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property usename_code3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablem01.usename_code3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm01' にある列 'usename_code3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem01.usename_code3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property daihyou() As String
            Get
                Try 
                    Return CType(Me(Me.tablem01.daihyouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm01' にある列 'daihyou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem01.daihyouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gcode() As String
            Get
                Try 
                    Return CType(Me(Me.tablem01.gcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm01' にある列 'gcode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem01.gcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tanto() As String
            Get
                Try 
                    Return CType(Me(Me.tablem01.tantoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm01' にある列 'tanto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem01.tantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property yakushoku() As String
            Get
                Try 
                    Return CType(Me(Me.tablem01.yakushokuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm01' にある列 'yakushoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem01.yakushokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sekininsha() As String
            Get
                Try 
                    Return CType(Me(Me.tablem01.sekininshaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm01' にある列 'sekininsha' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem01.sekininshaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablem01.area_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm01' にある列 'area_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem01.area_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property r_kbn() As Boolean
            Get
                Return CType(Me(Me.tablem01.r_kbnColumn),Boolean)
            End Get
            Set
                Me(Me.tablem01.r_kbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mani_kbn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablem01.mani_kbnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm01' にある列 'mani_kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem01.mani_kbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jisha_kbn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablem01.jisha_kbnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm01' にある列 'jisha_kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem01.jisha_kbnColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
