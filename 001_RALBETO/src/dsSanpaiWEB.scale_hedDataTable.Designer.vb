Partial Public Class dsSanpaiWEB
    Inherits Global.System.Data.DataSet
    
    Partial Public Class scale_hedDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event scale_hedRowChanged As scale_hedRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event scale_hedRowDeleting As scale_hedRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event scale_hedRowDeleted As scale_hedRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addscale_hedRow(ByVal row As scale_hedRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addscale_hedRow( _
                    ByVal place_code As Integer,  _
                    ByVal scale_date As Date,  _
                    ByVal sta_time As Date,  _
                    ByVal end_time As Date,  _
                    ByVal scale_times As Integer,  _
                    ByVal den_kbn As Integer,  _
                    ByVal mani_number As Decimal,  _
                    ByVal car_code As Integer,  _
                    ByVal car_kind As Integer,  _
                    ByVal car_kbn As Integer,  _
                    ByVal p_code As Integer,  _
                    ByVal car_code_text As String,  _
                    ByVal car_kind_text As String,  _
                    ByVal p_code_text As String,  _
                    ByVal kc_code As Integer,  _
                    ByVal kcj_code As Integer,  _
                    ByVal ih_code As Integer,  _
                    ByVal ihj_code As Integer,  _
                    ByVal it_code As Integer,  _
                    ByVal is_code As Integer,  _
                    ByVal isj_code As Integer,  _
                    ByVal g_weight As Integer,  _
                    ByVal e_weight As Integer,  _
                    ByVal a_weight As Integer,  _
                    ByVal n_weight As Integer,  _
                    ByVal s_weight As Integer,  _
                    ByVal m3_suryo As Decimal,  _
                    ByVal memo As String,  _
                    ByVal sync_ichiro As Boolean,  _
                    ByVal sync_king As Boolean,  _
                    ByVal sync_ichiro_num As Integer,  _
                    ByVal sync_king_num As Integer,  _
                    ByVal kc_name As String,  _
                    ByVal kcj_name As String,  _
                    ByVal total_amount As Decimal,  _
                    ByVal total_tax As Decimal,  _
                    ByVal total_m3 As Decimal,  _
                    ByVal total_t As Decimal,  _
                    ByVal total_kg As Integer,  _
                    ByVal end_flag As Integer,  _
                    ByVal u_date As Date,  _
                    ByVal u_tanto As Integer,  _
                    ByVal total_amount_shiire As Decimal,  _
                    ByVal total_tax_shiire As Decimal,  _
                    ByVal nyukin_number As Integer,  _
                    ByVal sync_nyukin As Integer,  _
                    ByVal sync_shiharai As Integer,  _
                    ByVal sync_nyukin_num As Integer,  _
                    ByVal sync_shiharai_num As Integer,  _
                    ByVal sale_tanto As Integer,  _
                    ByVal dt_create As Date,  _
                    ByVal c_create As Integer,  _
                    ByVal sele_section As Integer,  _
                    ByVal scale_kbn As Integer,  _
                    ByVal ScalePlus As Boolean,  _
                    ByVal FirstWeight As Decimal,  _
                    ByVal carry_kbn As Byte,  _
                    ByVal bit_tot As Boolean,  _
                    ByVal c_kumakey As Integer,  _
                    ByVal c_kumacar As Integer,  _
                    ByVal c_kuk_key As Integer,  _
                    ByVal c_kuk_car As Integer,  _
                    ByVal y_kuk_over As Byte,  _
                    ByVal y_regist As Byte,  _
                    ByVal c_input As Integer,  _
                    ByVal c_accept As Integer,  _
                    ByVal y_load As Byte,  _
                    ByVal y_crush As Byte,  _
                    ByVal y_fire As Byte,  _
                    ByVal y_carry As Byte,  _
                    ByVal b_she As Boolean,  _
                    ByVal c_scale As Integer,  _
                    ByVal sync_ocar_num As Integer,  _
                    ByVal bt_us_bulk As Boolean,  _
                    ByVal c_base As Integer) As scale_hedRow
            Dim rowscale_hedRow As scale_hedRow = CType(Me.NewRow,scale_hedRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, place_code, scale_date, sta_time, end_time, scale_times, den_kbn, mani_number, car_code, car_kind, car_kbn, p_code, car_code_text, car_kind_text, p_code_text, kc_code, kcj_code, ih_code, ihj_code, it_code, is_code, isj_code, g_weight, e_weight, a_weight, n_weight, s_weight, m3_suryo, memo, sync_ichiro, sync_king, sync_ichiro_num, sync_king_num, kc_name, kcj_name, total_amount, total_tax, total_m3, total_t, total_kg, end_flag, u_date, u_tanto, total_amount_shiire, total_tax_shiire, nyukin_number, sync_nyukin, sync_shiharai, sync_nyukin_num, sync_shiharai_num, sale_tanto, dt_create, c_create, sele_section, scale_kbn, ScalePlus, FirstWeight, carry_kbn, bit_tot, c_kumakey, c_kumacar, c_kuk_key, c_kuk_car, y_kuk_over, y_regist, c_input, c_accept, y_load, y_crush, y_fire, y_carry, b_she, c_scale, sync_ocar_num, bt_us_bulk, c_base}
            rowscale_hedRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowscale_hedRow)
            Return rowscale_hedRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByden_no(ByVal den_no As Integer) As scale_hedRow
            Return CType(Me.Rows.Find(New Object() {den_no}),scale_hedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As scale_hedDataTable = CType(MyBase.Clone,scale_hedDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New scale_hedDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnden_no = MyBase.Columns("den_no")
            Me.columnplace_code = MyBase.Columns("place_code")
            Me.columnscale_date = MyBase.Columns("scale_date")
            Me.columnsta_time = MyBase.Columns("sta_time")
            Me.columnend_time = MyBase.Columns("end_time")
            Me.columnscale_times = MyBase.Columns("scale_times")
            Me.columnden_kbn = MyBase.Columns("den_kbn")
            Me.columnmani_number = MyBase.Columns("mani_number")
            Me.columncar_code = MyBase.Columns("car_code")
            Me.columncar_kind = MyBase.Columns("car_kind")
            Me.columncar_kbn = MyBase.Columns("car_kbn")
            Me.columnp_code = MyBase.Columns("p_code")
            Me.columncar_code_text = MyBase.Columns("car_code_text")
            Me.columncar_kind_text = MyBase.Columns("car_kind_text")
            Me.columnp_code_text = MyBase.Columns("p_code_text")
            Me.columnkc_code = MyBase.Columns("kc_code")
            Me.columnkcj_code = MyBase.Columns("kcj_code")
            Me.columnih_code = MyBase.Columns("ih_code")
            Me.columnihj_code = MyBase.Columns("ihj_code")
            Me.columnit_code = MyBase.Columns("it_code")
            Me.columnis_code = MyBase.Columns("is_code")
            Me.columnisj_code = MyBase.Columns("isj_code")
            Me.columng_weight = MyBase.Columns("g_weight")
            Me.columne_weight = MyBase.Columns("e_weight")
            Me.columna_weight = MyBase.Columns("a_weight")
            Me.columnn_weight = MyBase.Columns("n_weight")
            Me.columns_weight = MyBase.Columns("s_weight")
            Me.columnm3_suryo = MyBase.Columns("m3_suryo")
            Me.columnmemo = MyBase.Columns("memo")
            Me.columnsync_ichiro = MyBase.Columns("sync_ichiro")
            Me.columnsync_king = MyBase.Columns("sync_king")
            Me.columnsync_ichiro_num = MyBase.Columns("sync_ichiro_num")
            Me.columnsync_king_num = MyBase.Columns("sync_king_num")
            Me.columnkc_name = MyBase.Columns("kc_name")
            Me.columnkcj_name = MyBase.Columns("kcj_name")
            Me.columntotal_amount = MyBase.Columns("total_amount")
            Me.columntotal_tax = MyBase.Columns("total_tax")
            Me.columntotal_m3 = MyBase.Columns("total_m3")
            Me.columntotal_t = MyBase.Columns("total_t")
            Me.columntotal_kg = MyBase.Columns("total_kg")
            Me.columnend_flag = MyBase.Columns("end_flag")
            Me.columnu_date = MyBase.Columns("u_date")
            Me.columnu_tanto = MyBase.Columns("u_tanto")
            Me.columntotal_amount_shiire = MyBase.Columns("total_amount_shiire")
            Me.columntotal_tax_shiire = MyBase.Columns("total_tax_shiire")
            Me.columnnyukin_number = MyBase.Columns("nyukin_number")
            Me.columnsync_nyukin = MyBase.Columns("sync_nyukin")
            Me.columnsync_shiharai = MyBase.Columns("sync_shiharai")
            Me.columnsync_nyukin_num = MyBase.Columns("sync_nyukin_num")
            Me.columnsync_shiharai_num = MyBase.Columns("sync_shiharai_num")
            Me.columnsale_tanto = MyBase.Columns("sale_tanto")
            Me.columndt_create = MyBase.Columns("dt_create")
            Me.columnc_create = MyBase.Columns("c_create")
            Me.columnsele_section = MyBase.Columns("sele_section")
            Me.columnscale_kbn = MyBase.Columns("scale_kbn")
            Me.columnScalePlus = MyBase.Columns("ScalePlus")
            Me.columnFirstWeight = MyBase.Columns("FirstWeight")
            Me.columncarry_kbn = MyBase.Columns("carry_kbn")
            Me.columnbit_tot = MyBase.Columns("bit_tot")
            Me.columnc_kumakey = MyBase.Columns("c_kumakey")
            Me.columnc_kumacar = MyBase.Columns("c_kumacar")
            Me.columnc_kuk_key = MyBase.Columns("c_kuk_key")
            Me.columnc_kuk_car = MyBase.Columns("c_kuk_car")
            Me.columny_kuk_over = MyBase.Columns("y_kuk_over")
            Me.columny_regist = MyBase.Columns("y_regist")
            Me.columnc_input = MyBase.Columns("c_input")
            Me.columnc_accept = MyBase.Columns("c_accept")
            Me.columny_load = MyBase.Columns("y_load")
            Me.columny_crush = MyBase.Columns("y_crush")
            Me.columny_fire = MyBase.Columns("y_fire")
            Me.columny_carry = MyBase.Columns("y_carry")
            Me.columnb_she = MyBase.Columns("b_she")
            Me.columnc_scale = MyBase.Columns("c_scale")
            Me.columnsync_ocar_num = MyBase.Columns("sync_ocar_num")
            Me.columnbt_us_bulk = MyBase.Columns("bt_us_bulk")
            Me.columnc_base = MyBase.Columns("c_base")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnden_no = New Global.System.Data.DataColumn("den_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnden_no)
            Me.columnplace_code = New Global.System.Data.DataColumn("place_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplace_code)
            Me.columnscale_date = New Global.System.Data.DataColumn("scale_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnscale_date)
            Me.columnsta_time = New Global.System.Data.DataColumn("sta_time", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsta_time)
            Me.columnend_time = New Global.System.Data.DataColumn("end_time", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnend_time)
            Me.columnscale_times = New Global.System.Data.DataColumn("scale_times", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnscale_times)
            Me.columnden_kbn = New Global.System.Data.DataColumn("den_kbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnden_kbn)
            Me.columnmani_number = New Global.System.Data.DataColumn("mani_number", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmani_number)
            Me.columncar_code = New Global.System.Data.DataColumn("car_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncar_code)
            Me.columncar_kind = New Global.System.Data.DataColumn("car_kind", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncar_kind)
            Me.columncar_kbn = New Global.System.Data.DataColumn("car_kbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncar_kbn)
            Me.columnp_code = New Global.System.Data.DataColumn("p_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_code)
            Me.columncar_code_text = New Global.System.Data.DataColumn("car_code_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncar_code_text)
            Me.columncar_kind_text = New Global.System.Data.DataColumn("car_kind_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncar_kind_text)
            Me.columnp_code_text = New Global.System.Data.DataColumn("p_code_text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_code_text)
            Me.columnkc_code = New Global.System.Data.DataColumn("kc_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkc_code)
            Me.columnkcj_code = New Global.System.Data.DataColumn("kcj_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkcj_code)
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
            Me.columng_weight = New Global.System.Data.DataColumn("g_weight", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columng_weight)
            Me.columne_weight = New Global.System.Data.DataColumn("e_weight", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne_weight)
            Me.columna_weight = New Global.System.Data.DataColumn("a_weight", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna_weight)
            Me.columnn_weight = New Global.System.Data.DataColumn("n_weight", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn_weight)
            Me.columns_weight = New Global.System.Data.DataColumn("s_weight", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_weight)
            Me.columnm3_suryo = New Global.System.Data.DataColumn("m3_suryo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm3_suryo)
            Me.columnmemo = New Global.System.Data.DataColumn("memo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmemo)
            Me.columnsync_ichiro = New Global.System.Data.DataColumn("sync_ichiro", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsync_ichiro)
            Me.columnsync_king = New Global.System.Data.DataColumn("sync_king", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsync_king)
            Me.columnsync_ichiro_num = New Global.System.Data.DataColumn("sync_ichiro_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsync_ichiro_num)
            Me.columnsync_king_num = New Global.System.Data.DataColumn("sync_king_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsync_king_num)
            Me.columnkc_name = New Global.System.Data.DataColumn("kc_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkc_name)
            Me.columnkcj_name = New Global.System.Data.DataColumn("kcj_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkcj_name)
            Me.columntotal_amount = New Global.System.Data.DataColumn("total_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_amount)
            Me.columntotal_tax = New Global.System.Data.DataColumn("total_tax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_tax)
            Me.columntotal_m3 = New Global.System.Data.DataColumn("total_m3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_m3)
            Me.columntotal_t = New Global.System.Data.DataColumn("total_t", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_t)
            Me.columntotal_kg = New Global.System.Data.DataColumn("total_kg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_kg)
            Me.columnend_flag = New Global.System.Data.DataColumn("end_flag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnend_flag)
            Me.columnu_date = New Global.System.Data.DataColumn("u_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnu_date)
            Me.columnu_tanto = New Global.System.Data.DataColumn("u_tanto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnu_tanto)
            Me.columntotal_amount_shiire = New Global.System.Data.DataColumn("total_amount_shiire", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_amount_shiire)
            Me.columntotal_tax_shiire = New Global.System.Data.DataColumn("total_tax_shiire", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_tax_shiire)
            Me.columnnyukin_number = New Global.System.Data.DataColumn("nyukin_number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnyukin_number)
            Me.columnsync_nyukin = New Global.System.Data.DataColumn("sync_nyukin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsync_nyukin)
            Me.columnsync_shiharai = New Global.System.Data.DataColumn("sync_shiharai", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsync_shiharai)
            Me.columnsync_nyukin_num = New Global.System.Data.DataColumn("sync_nyukin_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsync_nyukin_num)
            Me.columnsync_shiharai_num = New Global.System.Data.DataColumn("sync_shiharai_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsync_shiharai_num)
            Me.columnsale_tanto = New Global.System.Data.DataColumn("sale_tanto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsale_tanto)
            Me.columndt_create = New Global.System.Data.DataColumn("dt_create", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndt_create)
            Me.columnc_create = New Global.System.Data.DataColumn("c_create", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_create)
            Me.columnsele_section = New Global.System.Data.DataColumn("sele_section", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsele_section)
            Me.columnscale_kbn = New Global.System.Data.DataColumn("scale_kbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnscale_kbn)
            Me.columnScalePlus = New Global.System.Data.DataColumn("ScalePlus", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScalePlus)
            Me.columnFirstWeight = New Global.System.Data.DataColumn("FirstWeight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstWeight)
            Me.columncarry_kbn = New Global.System.Data.DataColumn("carry_kbn", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncarry_kbn)
            Me.columnbit_tot = New Global.System.Data.DataColumn("bit_tot", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbit_tot)
            Me.columnc_kumakey = New Global.System.Data.DataColumn("c_kumakey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_kumakey)
            Me.columnc_kumacar = New Global.System.Data.DataColumn("c_kumacar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_kumacar)
            Me.columnc_kuk_key = New Global.System.Data.DataColumn("c_kuk_key", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_kuk_key)
            Me.columnc_kuk_car = New Global.System.Data.DataColumn("c_kuk_car", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_kuk_car)
            Me.columny_kuk_over = New Global.System.Data.DataColumn("y_kuk_over", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columny_kuk_over)
            Me.columny_regist = New Global.System.Data.DataColumn("y_regist", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columny_regist)
            Me.columnc_input = New Global.System.Data.DataColumn("c_input", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_input)
            Me.columnc_accept = New Global.System.Data.DataColumn("c_accept", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_accept)
            Me.columny_load = New Global.System.Data.DataColumn("y_load", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columny_load)
            Me.columny_crush = New Global.System.Data.DataColumn("y_crush", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columny_crush)
            Me.columny_fire = New Global.System.Data.DataColumn("y_fire", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columny_fire)
            Me.columny_carry = New Global.System.Data.DataColumn("y_carry", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columny_carry)
            Me.columnb_she = New Global.System.Data.DataColumn("b_she", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb_she)
            Me.columnc_scale = New Global.System.Data.DataColumn("c_scale", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_scale)
            Me.columnsync_ocar_num = New Global.System.Data.DataColumn("sync_ocar_num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsync_ocar_num)
            Me.columnbt_us_bulk = New Global.System.Data.DataColumn("bt_us_bulk", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbt_us_bulk)
            Me.columnc_base = New Global.System.Data.DataColumn("c_base", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_base)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnden_no}, true))
            Me.columnden_no.AutoIncrement = true
            Me.columnden_no.AutoIncrementSeed = -1
            Me.columnden_no.AutoIncrementStep = -1
            Me.columnden_no.AllowDBNull = false
            Me.columnden_no.ReadOnly = true
            Me.columnden_no.Unique = true
            Me.columncar_code_text.MaxLength = 25
            Me.columncar_kind_text.MaxLength = 24
            Me.columnp_code_text.MaxLength = 24
            Me.columnmemo.MaxLength = 150
            Me.columnkc_name.MaxLength = 64
            Me.columnkcj_name.MaxLength = 64
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newscale_hedRow() As scale_hedRow
            Return CType(Me.NewRow,scale_hedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New scale_hedRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(scale_hedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.scale_hedRowChangedEvent) Is Nothing) Then
                RaiseEvent scale_hedRowChanged(Me, New scale_hedRowChangeEvent(CType(e.Row,scale_hedRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.scale_hedRowChangingEvent) Is Nothing) Then
                RaiseEvent scale_hedRowChanging(Me, New scale_hedRowChangeEvent(CType(e.Row,scale_hedRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.scale_hedRowDeletedEvent) Is Nothing) Then
                RaiseEvent scale_hedRowDeleted(Me, New scale_hedRowChangeEvent(CType(e.Row,scale_hedRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.scale_hedRowDeletingEvent) Is Nothing) Then
                RaiseEvent scale_hedRowDeleting(Me, New scale_hedRowChangeEvent(CType(e.Row,scale_hedRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
