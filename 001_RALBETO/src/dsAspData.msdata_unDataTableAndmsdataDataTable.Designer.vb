Option Strict Off
Option Explicit On

Partial Public Class dsAspData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class msdata_unDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event msdata_unRowChanged As msdata_unRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event msdata_unRowDeleting As msdata_unRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event msdata_unRowDeleted As msdata_unRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addmsdata_unRow(ByVal row As msdata_unRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addmsdata_unRow( _
                    ByVal key_num As Integer,  _
                    ByVal kukan As Integer,  _
                    ByVal t_code As Integer,  _
                    ByVal t_l_no As Decimal,  _
                    ByVal t_l_noto As Decimal,  _
                    ByVal tn_code As Integer,  _
                    ByVal tp_code As Integer,  _
                    ByVal t_tanto As String,  _
                    ByVal t_date As Date,  _
                    ByVal t_yuka As Decimal,  _
                    ByVal t_yuka_un_code As Integer,  _
                    ByVal tj_code As Integer,  _
                    ByVal b_date As Date,  _
                    ByVal t_sha_code As Integer,  _
                    ByVal t_sharyou As String,  _
                    ByVal t_shasyu As String,  _
                    ByVal t_t_kbn As Boolean,  _
                    ByVal t_yuka_kbn As Boolean,  _
                    ByVal tp_l_no As Decimal,  _
                    ByVal t_quant As Decimal,  _
                    ByVal t_un_code As Integer,  _
                    ByVal t_com_bikou As String,  _
                    ByVal u_date As Date,  _
                    ByVal u_tanto As Integer) As msdata_unRow
            Dim rowmsdata_unRow As msdata_unRow = CType(Me.NewRow,msdata_unRow)
            Dim columnValuesArray() As Object = New Object() {key_num, kukan, t_code, t_l_no, t_l_noto, tn_code, tp_code, t_tanto, t_date, t_yuka, t_yuka_un_code, tj_code, b_date, t_sha_code, t_sharyou, t_shasyu, t_t_kbn, t_yuka_kbn, tp_l_no, t_quant, t_un_code, t_com_bikou, u_date, u_tanto}
            rowmsdata_unRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowmsdata_unRow)
            Return rowmsdata_unRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBykey_numkukan(ByVal key_num As Integer, ByVal kukan As Integer) As msdata_unRow
            Return CType(Me.Rows.Find(New Object() {key_num, kukan}),msdata_unRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As msdata_unDataTable = CType(MyBase.Clone,msdata_unDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New msdata_unDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnkey_num = MyBase.Columns("key_num")
            Me.columnkukan = MyBase.Columns("kukan")
            Me.columnt_code = MyBase.Columns("t_code")
            Me.columnt_l_no = MyBase.Columns("t_l_no")
            Me.columnt_l_noto = MyBase.Columns("t_l_noto")
            Me.columntn_code = MyBase.Columns("tn_code")
            Me.columntp_code = MyBase.Columns("tp_code")
            Me.columnt_tanto = MyBase.Columns("t_tanto")
            Me.columnt_date = MyBase.Columns("t_date")
            Me.columnt_yuka = MyBase.Columns("t_yuka")
            Me.columnt_yuka_un_code = MyBase.Columns("t_yuka_un_code")
            Me.columntj_code = MyBase.Columns("tj_code")
            Me.columnb_date = MyBase.Columns("b_date")
            Me.columnt_sha_code = MyBase.Columns("t_sha_code")
            Me.columnt_sharyou = MyBase.Columns("t_sharyou")
            Me.columnt_shasyu = MyBase.Columns("t_shasyu")
            Me.columnt_t_kbn = MyBase.Columns("t_t_kbn")
            Me.columnt_yuka_kbn = MyBase.Columns("t_yuka_kbn")
            Me.columntp_l_no = MyBase.Columns("tp_l_no")
            Me.columnt_quant = MyBase.Columns("t_quant")
            Me.columnt_un_code = MyBase.Columns("t_un_code")
            Me.columnt_com_bikou = MyBase.Columns("t_com_bikou")
            Me.columnu_date = MyBase.Columns("u_date")
            Me.columnu_tanto = MyBase.Columns("u_tanto")
        End Sub
        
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
            Me.columnt_shasyu = New Global.System.Data.DataColumn("t_shasyu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_shasyu)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnkey_num, Me.columnkukan}, true))
            Me.columnkey_num.AllowDBNull = false
            Me.columnkukan.AllowDBNull = false
            Me.columnt_tanto.MaxLength = 24
            Me.columnt_sharyou.MaxLength = 24
            Me.columnt_shasyu.MaxLength = 24
            Me.columnt_com_bikou.MaxLength = 256
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newmsdata_unRow() As msdata_unRow
            Return CType(Me.NewRow,msdata_unRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New msdata_unRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(msdata_unRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.msdata_unRowChangedEvent) Is Nothing) Then
                RaiseEvent msdata_unRowChanged(Me, New msdata_unRowChangeEvent(CType(e.Row,msdata_unRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.msdata_unRowChangingEvent) Is Nothing) Then
                RaiseEvent msdata_unRowChanging(Me, New msdata_unRowChangeEvent(CType(e.Row,msdata_unRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.msdata_unRowDeletedEvent) Is Nothing) Then
                RaiseEvent msdata_unRowDeleted(Me, New msdata_unRowChangeEvent(CType(e.Row,msdata_unRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.msdata_unRowDeletingEvent) Is Nothing) Then
                RaiseEvent msdata_unRowDeleting(Me, New msdata_unRowChangeEvent(CType(e.Row,msdata_unRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removemsdata_unRow(ByVal row As msdata_unRow)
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
            attribute2.FixedValue = "msdata_unDataTable"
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
        
        Private columnkey_num As Global.System.Data.DataColumn
        
        Private columnh_code As Global.System.Data.DataColumn
        
        Private columnord_no As Global.System.Data.DataColumn
        
        Private columnm_kbn As Global.System.Data.DataColumn
        
        Private columnmani_kbn As Global.System.Data.DataColumn
        
        Private columnm_date As Global.System.Data.DataColumn
        
        Private columnm_no As Global.System.Data.DataColumn
        
        Private columnj_code As Global.System.Data.DataColumn
        
        Private columnshozoku As Global.System.Data.DataColumn
        
        Private columnshimei As Global.System.Data.DataColumn
        
        Private columnt_kbn As Global.System.Data.DataColumn
        
        Private columnkind_code As Global.System.Data.DataColumn
        
        Private columnname_code As Global.System.Data.DataColumn
        
        Private columnquant As Global.System.Data.DataColumn
        
        Private columnun_code As Global.System.Data.DataColumn
        
        Private columnfg_code As Global.System.Data.DataColumn
        
        Private columnfg_name As Global.System.Data.DataColumn
        
        Private columnyb_code1 As Global.System.Data.DataColumn
        
        Private columnyb_name1 As Global.System.Data.DataColumn
        
        Private columnco_code1 As Global.System.Data.DataColumn
        
        Private columnsh_code1 As Global.System.Data.DataColumn
        
        Private columnmidd_dis As Global.System.Data.DataColumn
        
        Private columnlast_dis As Global.System.Data.DataColumn
        
        Private columnlast_s_code As Global.System.Data.DataColumn
        
        Private columnlast_sj_code As Global.System.Data.DataColumn
        
        Private columnlast_date As Global.System.Data.DataColumn
        
        Private columns_code As Global.System.Data.DataColumn
        
        Private columns_l_no As Global.System.Data.DataColumn
        
        Private columns_tanto As Global.System.Data.DataColumn
        
        Private columns_date As Global.System.Data.DataColumn
        
        Private columnsj_code As Global.System.Data.DataColumn
        
        Private columns2_tanto As Global.System.Data.DataColumn
        
        Private columnss_date As Global.System.Data.DataColumn
        
        Private columnss_place As Global.System.Data.DataColumn
        
        Private columnss_scode As Global.System.Data.DataColumn
        
        Private columnss_sjcode As Global.System.Data.DataColumn
        
        Private columnss_number As Global.System.Data.DataColumn
        
        Private columnctrt_note As Global.System.Data.DataColumn
        
        Private columna_date As Global.System.Data.DataColumn
        
        Private columnd_date As Global.System.Data.DataColumn
        
        Private columne_date As Global.System.Data.DataColumn
        
        Private columnprintout As Global.System.Data.DataColumn
        
        Private columnjizenkyogi As Global.System.Data.DataColumn
        
        Private columnkei_code As Global.System.Data.DataColumn
        
        Private columnkei_name As Global.System.Data.DataColumn
        
        Private columnnotdisp As Global.System.Data.DataColumn
        
        Private columnStyle As Global.System.Data.DataColumn
        
        Private columnlast_s_note As Global.System.Data.DataColumn
        
        Private columnss_snote As Global.System.Data.DataColumn
        
        Private columnuseLast_s_note As Global.System.Data.DataColumn
        
        Private columnuseSs_snote As Global.System.Data.DataColumn
        
        Private columnnote_com1 As Global.System.Data.DataColumn
        
        Private columnsn_code As Global.System.Data.DataColumn
        
        Private columnsn2_code As Global.System.Data.DataColumn
        
        Private columnsf_code As Global.System.Data.DataColumn
        
        Private columnhina_flag As Global.System.Data.DataColumn
        
        Private columnu_date As Global.System.Data.DataColumn
        
        Private columnu_tanto As Global.System.Data.DataColumn
        
        Private columnking_num As Global.System.Data.DataColumn
        
        Private columnking_sync As Global.System.Data.DataColumn
        
        Private columnsync_number As Global.System.Data.DataColumn
        
        Private columnshiro_number As Global.System.Data.DataColumn
        
        Private columnss_tanto As Global.System.Data.DataColumn
        
        Private columnsms_id As Global.System.Data.DataColumn
        
        Private columnweb_kbn As Global.System.Data.DataColumn
        
        Private columndairi As Global.System.Data.DataColumn
        
        Private columnfinal_kbn As Global.System.Data.DataColumn
        
        Private columnfinal_trader As Global.System.Data.DataColumn
        
        Private columnh_quant As Global.System.Data.DataColumn
        
        Private columnh_un_code As Global.System.Data.DataColumn
        
        Private columns_quant As Global.System.Data.DataColumn
        
        Private columns_un_code As Global.System.Data.DataColumn
        
        Private columnfinal_co_code As Global.System.Data.DataColumn
        
        Private columnfinal_sh_code As Global.System.Data.DataColumn
        
        Private columnlock_kbn As Global.System.Data.DataColumn
        
        Private columncom_number1 As Global.System.Data.DataColumn
        
        Private columncom_number2 As Global.System.Data.DataColumn
        
        Private columncom_number3 As Global.System.Data.DataColumn
        
        Private columncom_bikou1 As Global.System.Data.DataColumn
        
        Private columncom_bikou2 As Global.System.Data.DataColumn
        
        Private columncom_bikou3 As Global.System.Data.DataColumn
        
        Private columncom_bikou4 As Global.System.Data.DataColumn
        
        Private columncom_bikou5 As Global.System.Data.DataColumn
        
        Private columnlock_date As Global.System.Data.DataColumn
        
        Private columnm01mail As Global.System.Data.DataColumn
        
        Private columnsp_l_no As Global.System.Data.DataColumn
        
        Private columnhimo_bikou As Global.System.Data.DataColumn
        
        Private columns_com_bikou As Global.System.Data.DataColumn
        
        Private columndai_himo_pattern As Global.System.Data.DataColumn
        
        Private columnreport As Global.System.Data.DataColumn
        
        Private columnt1_code As Global.System.Data.DataColumn
        
        Private columnt2_code As Global.System.Data.DataColumn
        
        Private columnt3_code As Global.System.Data.DataColumn
        
        Private columnt4_code As Global.System.Data.DataColumn
        
        Private columnt5_code As Global.System.Data.DataColumn
        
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
        Public ReadOnly Property key_numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkey_num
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
        Public ReadOnly Property ord_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnord_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m_kbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mani_kbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmani_kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property m_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_no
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
        Public ReadOnly Property shozokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshozoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property shimeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshimei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property t_kbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnt_kbn
            End Get
        End Property
        
    End Class
    
End Class
