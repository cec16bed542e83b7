Option Strict Off
Option Explicit On

Partial Public Class dsSanpaiWEB
    Inherits Global.System.Data.DataSet

    Partial Public Class T_urihedDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_urihedDataTable = CType(MyBase.Clone, T_urihedDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_urihedDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnden_no = MyBase.Columns("den_no")
            Me.columnd_kbn = MyBase.Columns("d_kbn")
            Me.columncompany_code = MyBase.Columns("company_code")
            Me.columnuri_kbn = MyBase.Columns("uri_kbn")
            Me.columnuri_date = MyBase.Columns("uri_date")
            Me.columnnou_date = MyBase.Columns("nou_date")
            Me.columnc_code = MyBase.Columns("c_code")
            Me.columnc_name = MyBase.Columns("c_name")
            Me.columnj_code = MyBase.Columns("j_code")
            Me.columnj_name = MyBase.Columns("j_name")
            Me.columnh_bikou = MyBase.Columns("h_bikou")
            Me.columnt_code = MyBase.Columns("t_code")
            Me.columngyou_code = MyBase.Columns("gyou_code")
            Me.columnb_code = MyBase.Columns("b_code")
            Me.columncar_code = MyBase.Columns("car_code")
            Me.columncar_kind = MyBase.Columns("car_kind")
            Me.columnp_code = MyBase.Columns("p_code")
            Me.columnp_name = MyBase.Columns("p_name")
            Me.columncash_kbn = MyBase.Columns("cash_kbn")
            Me.columnseikyu_no = MyBase.Columns("seikyu_no")
            Me.columnshime_kbn = MyBase.Columns("shime_kbn")
            Me.columns_sum_money = MyBase.Columns("s_sum_money")
            Me.columnsum_zei = MyBase.Columns("sum_zei")
            Me.columnsh_money = MyBase.Columns("sh_money")
            Me.columnsh_tax = MyBase.Columns("sh_tax")
            Me.columnkey_num = MyBase.Columns("key_num")
            Me.columnmden_no = MyBase.Columns("mden_no")
            Me.columntorihiki_kbn = MyBase.Columns("torihiki_kbn")
            Me.columnsync_number = MyBase.Columns("sync_number")
            Me.columnshiro_number = MyBase.Columns("shiro_number")
            Me.columnsync_maker = MyBase.Columns("sync_maker")
            Me.columnkeiyaku_number = MyBase.Columns("keiyaku_number")
            Me.columnkeiyaku_ym = MyBase.Columns("keiyaku_ym")
            Me.columncar_number_text = MyBase.Columns("car_number_text")
            Me.columncar_kind_text = MyBase.Columns("car_kind_text")
            Me.columnu_date = MyBase.Columns("u_date")
            Me.columnu_tanto = MyBase.Columns("u_tanto")
            Me.columnshiharai_no = MyBase.Columns("shiharai_no")
            Me.columnshime_kbn_shiharai = MyBase.Columns("shime_kbn_shiharai")
            Me.columnmani_number = MyBase.Columns("mani_number")
            Me.columnih_code = MyBase.Columns("ih_code")
            Me.columnihj_code = MyBase.Columns("ihj_code")
            Me.columnit_code = MyBase.Columns("it_code")
            Me.columnis_code = MyBase.Columns("is_code")
            Me.columnisj_code = MyBase.Columns("isj_code")
            Me.columnsync_nyukin = MyBase.Columns("sync_nyukin")
            Me.columnsync_shiharai = MyBase.Columns("sync_shiharai")
            Me.columnsync_nyukin_num = MyBase.Columns("sync_nyukin_num")
            Me.columnsync_shiharai_num = MyBase.Columns("sync_shiharai_num")
            Me.columncar_kbn = MyBase.Columns("car_kbn")
            Me.columnshiire_kbn = MyBase.Columns("shiire_kbn")
            Me.columns_number = MyBase.Columns("s_number")
            Me.columndt_create = MyBase.Columns("dt_create")
            Me.columnc_create = MyBase.Columns("c_create")
            Me.columnc_location = MyBase.Columns("c_location")
            Me.columnc_course = MyBase.Columns("c_course")
            Me.columndirector = MyBase.Columns("director")
            Me.columnScale_Maker = MyBase.Columns("Scale_Maker")
            Me.columnTaxRate = MyBase.Columns("TaxRate")
            Me.columnnum_count = MyBase.Columns("num_count")
            Me.columny_regist = MyBase.Columns("y_regist")
            Me.columnsync_ocar_num = MyBase.Columns("sync_ocar_num")
            Me.columnbt_us_bulk = MyBase.Columns("bt_us_bulk")
            Me.columnc_base = MyBase.Columns("c_base")
            Me.columnbt_done_bulk = MyBase.Columns("bt_done_bulk")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columnden_no = New Global.System.Data.DataColumn("den_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnden_no)
            Me.columnd_kbn = New Global.System.Data.DataColumn("d_kbn", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd_kbn)
            Me.columncompany_code = New Global.System.Data.DataColumn("company_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompany_code)
            Me.columnuri_kbn = New Global.System.Data.DataColumn("uri_kbn", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuri_kbn)
            Me.columnuri_date = New Global.System.Data.DataColumn("uri_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuri_date)
            Me.columnnou_date = New Global.System.Data.DataColumn("nou_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnou_date)
            Me.columnc_code = New Global.System.Data.DataColumn("c_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_code)
            Me.columnc_name = New Global.System.Data.DataColumn("c_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_name)
            Me.columnj_code = New Global.System.Data.DataColumn("j_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnj_code)
            Me.columnj_name = New Global.System.Data.DataColumn("j_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnj_name)
            Me.columnh_bikou = New Global.System.Data.DataColumn("h_bikou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh_bikou)
            Me.columnt_code = New Global.System.Data.DataColumn("t_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_code)
            Me.columngyou_code = New Global.System.Data.DataColumn("gyou_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngyou_code)
            Me.columnb_code = New Global.System.Data.DataColumn("b_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb_code)
            Me.columncar_code = New Global.System.Data.DataColumn("car_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncar_code)
            Me.columncar_kind = New Global.System.Data.DataColumn("car_kind", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncar_kind)
            Me.columnp_code = New Global.System.Data.DataColumn("p_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_code)
            Me.columnp_name = New Global.System.Data.DataColumn("p_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_name)
            Me.columncash_kbn = New Global.System.Data.DataColumn("cash_kbn", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncash_kbn)
            Me.columnseikyu_no = New Global.System.Data.DataColumn("seikyu_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseikyu_no)
            Me.columnshime_kbn = New Global.System.Data.DataColumn("shime_kbn", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshime_kbn)
            Me.columns_sum_money = New Global.System.Data.DataColumn("s_sum_money", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_sum_money)
            Me.columnsum_zei = New Global.System.Data.DataColumn("sum_zei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsum_zei)
            Me.columnsh_money = New Global.System.Data.DataColumn("sh_money", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsh_money)
            Me.columnsh_tax = New Global.System.Data.DataColumn("sh_tax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsh_tax)
            Me.columnkey_num = New Global.System.Data.DataColumn("key_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkey_num)
            Me.columnmden_no = New Global.System.Data.DataColumn("mden_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmden_no)
            Me.columntorihiki_kbn = New Global.System.Data.DataColumn("torihiki_kbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntorihiki_kbn)
            Me.columnsync_number = New Global.System.Data.DataColumn("sync_number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsync_number)
            Me.columnshiro_number = New Global.System.Data.DataColumn("shiro_number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshiro_number)
            Me.columnsync_maker = New Global.System.Data.DataColumn("sync_maker", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsync_maker)
            Me.columnkeiyaku_number = New Global.System.Data.DataColumn("keiyaku_number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkeiyaku_number)
            Me.columnkeiyaku_ym = New Global.System.Data.DataColumn("keiyaku_ym", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkeiyaku_ym)
            Me.columncar_number_text = New Global.System.Data.DataColumn("car_number_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncar_number_text)
            Me.columncar_kind_text = New Global.System.Data.DataColumn("car_kind_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncar_kind_text)
            Me.columnu_date = New Global.System.Data.DataColumn("u_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnu_date)
            Me.columnu_tanto = New Global.System.Data.DataColumn("u_tanto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnu_tanto)
            Me.columnshiharai_no = New Global.System.Data.DataColumn("shiharai_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshiharai_no)
            Me.columnshime_kbn_shiharai = New Global.System.Data.DataColumn("shime_kbn_shiharai", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshime_kbn_shiharai)
            Me.columnmani_number = New Global.System.Data.DataColumn("mani_number", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmani_number)
            Me.columnih_code = New Global.System.Data.DataColumn("ih_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnih_code)
            Me.columnihj_code = New Global.System.Data.DataColumn("ihj_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnihj_code)
            Me.columnit_code = New Global.System.Data.DataColumn("it_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnit_code)
            Me.columnis_code = New Global.System.Data.DataColumn("is_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnis_code)
            Me.columnisj_code = New Global.System.Data.DataColumn("isj_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisj_code)
            Me.columnsync_nyukin = New Global.System.Data.DataColumn("sync_nyukin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsync_nyukin)
            Me.columnsync_shiharai = New Global.System.Data.DataColumn("sync_shiharai", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsync_shiharai)
            Me.columnsync_nyukin_num = New Global.System.Data.DataColumn("sync_nyukin_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsync_nyukin_num)
            Me.columnsync_shiharai_num = New Global.System.Data.DataColumn("sync_shiharai_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsync_shiharai_num)
            Me.columncar_kbn = New Global.System.Data.DataColumn("car_kbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncar_kbn)
            Me.columnshiire_kbn = New Global.System.Data.DataColumn("shiire_kbn", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshiire_kbn)
            Me.columns_number = New Global.System.Data.DataColumn("s_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_number)
            Me.columndt_create = New Global.System.Data.DataColumn("dt_create", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndt_create)
            Me.columnc_create = New Global.System.Data.DataColumn("c_create", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_create)
            Me.columnc_location = New Global.System.Data.DataColumn("c_location", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_location)
            Me.columnc_course = New Global.System.Data.DataColumn("c_course", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_course)
            Me.columndirector = New Global.System.Data.DataColumn("director", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndirector)
            Me.columnScale_Maker = New Global.System.Data.DataColumn("Scale_Maker", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScale_Maker)
            Me.columnTaxRate = New Global.System.Data.DataColumn("TaxRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxRate)
            Me.columnnum_count = New Global.System.Data.DataColumn("num_count", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum_count)
            Me.columny_regist = New Global.System.Data.DataColumn("y_regist", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columny_regist)
            Me.columnsync_ocar_num = New Global.System.Data.DataColumn("sync_ocar_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsync_ocar_num)
            Me.columnbt_us_bulk = New Global.System.Data.DataColumn("bt_us_bulk", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbt_us_bulk)
            Me.columnc_base = New Global.System.Data.DataColumn("c_base", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_base)
            Me.columnbt_done_bulk = New Global.System.Data.DataColumn("bt_done_bulk", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbt_done_bulk)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnden_no}, True))
            Me.columnden_no.AutoIncrement = True
            Me.columnden_no.AutoIncrementSeed = -1
            Me.columnden_no.AutoIncrementStep = -1
            Me.columnden_no.AllowDBNull = False
            Me.columnden_no.ReadOnly = True
            Me.columnden_no.Unique = True
            Me.columnd_kbn.AllowDBNull = False
            Me.columnc_name.MaxLength = 64
            Me.columnj_name.MaxLength = 64
            Me.columnh_bikou.MaxLength = 150
            Me.columnp_name.MaxLength = 24
            Me.columncar_number_text.MaxLength = 25
            Me.columncar_kind_text.MaxLength = 24
            Me.columns_number.MaxLength = 16
            Me.columndirector.MaxLength = 40
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewT_urihedRow() As T_urihedRow
            Return CType(Me.NewRow, T_urihedRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_urihedRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_urihedRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent T_urihedRowChanged(Me, New T_urihedRowChangeEvent(CType(e.Row, T_urihedRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent T_urihedRowChanging(Me, New T_urihedRowChangeEvent(CType(e.Row, T_urihedRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent T_urihedRowDeleted(Me, New T_urihedRowChangeEvent(CType(e.Row, T_urihedRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent T_urihedRowDeleting(Me, New T_urihedRowChangeEvent(CType(e.Row, T_urihedRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveT_urihedRow(ByVal row As T_urihedRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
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
            attribute2.FixedValue = "T_urihedDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class m103DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnh_code As Global.System.Data.DataColumn

        Private columnkind_code As Global.System.Data.DataColumn

        Private columnname_code As Global.System.Data.DataColumn

        Private columnedi_no As Global.System.Data.DataColumn

        Private columnJWkind As Global.System.Data.DataColumn

        Private columnLkind As Global.System.Data.DataColumn

        Private columnMkind As Global.System.Data.DataColumn

        Private columnSkind As Global.System.Data.DataColumn

        Private columnTkind As Global.System.Data.DataColumn

        Private columnJWname As Global.System.Data.DataColumn

        Private columnu_date As Global.System.Data.DataColumn

        Private columnu_tanto As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "m103"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property h_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnh_code
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property kind_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkind_code
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property name_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname_code
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property edi_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnedi_no
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property JWkindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJWkind
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LkindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLkind
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MkindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMkind
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SkindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkind
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TkindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTkind
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property JWnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJWname
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property u_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnu_date
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property u_tantoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnu_tanto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Default Public ReadOnly Property Item(ByVal index As Integer) As m103Row
            Get
                Return CType(Me.Rows(index), m103Row)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event m103RowChanging As m103RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event m103RowChanged As m103RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event m103RowDeleting As m103RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event m103RowDeleted As m103RowChangeEventHandler

    End Class

End Class
