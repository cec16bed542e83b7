Namespace dsSanpaiWEBTableAdapters
    
    Partial Public Class scale_hedTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal place_code As Global.System.Nullable(Of Integer),  _
                    ByVal scale_date As Global.System.Nullable(Of Date),  _
                    ByVal sta_time As Global.System.Nullable(Of Date),  _
                    ByVal end_time As Global.System.Nullable(Of Date),  _
                    ByVal scale_times As Global.System.Nullable(Of Integer),  _
                    ByVal den_kbn As Global.System.Nullable(Of Integer),  _
                    ByVal mani_number As Global.System.Nullable(Of Decimal),  _
                    ByVal car_code As Global.System.Nullable(Of Integer),  _
                    ByVal car_kind As Global.System.Nullable(Of Integer),  _
                    ByVal car_kbn As Global.System.Nullable(Of Integer),  _
                    ByVal p_code As Global.System.Nullable(Of Integer),  _
                    ByVal car_code_text As String,  _
                    ByVal car_kind_text As String,  _
                    ByVal p_code_text As String,  _
                    ByVal kc_code As Global.System.Nullable(Of Integer),  _
                    ByVal kcj_code As Global.System.Nullable(Of Integer),  _
                    ByVal ih_code As Global.System.Nullable(Of Integer),  _
                    ByVal ihj_code As Global.System.Nullable(Of Integer),  _
                    ByVal it_code As Global.System.Nullable(Of Integer),  _
                    ByVal is_code As Global.System.Nullable(Of Integer),  _
                    ByVal isj_code As Global.System.Nullable(Of Integer),  _
                    ByVal g_weight As Global.System.Nullable(Of Integer),  _
                    ByVal e_weight As Global.System.Nullable(Of Integer),  _
                    ByVal a_weight As Global.System.Nullable(Of Integer),  _
                    ByVal n_weight As Global.System.Nullable(Of Integer),  _
                    ByVal s_weight As Global.System.Nullable(Of Integer),  _
                    ByVal m3_suryo As Global.System.Nullable(Of Decimal),  _
                    ByVal memo As String,  _
                    ByVal sync_ichiro As Global.System.Nullable(Of Boolean),  _
                    ByVal sync_king As Global.System.Nullable(Of Boolean),  _
                    ByVal sync_ichiro_num As Global.System.Nullable(Of Integer),  _
                    ByVal sync_king_num As Global.System.Nullable(Of Integer),  _
                    ByVal kc_name As String,  _
                    ByVal kcj_name As String,  _
                    ByVal total_amount As Global.System.Nullable(Of Decimal),  _
                    ByVal total_tax As Global.System.Nullable(Of Decimal),  _
                    ByVal total_m3 As Global.System.Nullable(Of Decimal),  _
                    ByVal total_t As Global.System.Nullable(Of Decimal),  _
                    ByVal total_kg As Global.System.Nullable(Of Integer),  _
                    ByVal end_flag As Global.System.Nullable(Of Integer),  _
                    ByVal u_date As Global.System.Nullable(Of Date),  _
                    ByVal u_tanto As Global.System.Nullable(Of Integer),  _
                    ByVal total_amount_shiire As Global.System.Nullable(Of Decimal),  _
                    ByVal total_tax_shiire As Global.System.Nullable(Of Decimal),  _
                    ByVal nyukin_number As Global.System.Nullable(Of Integer),  _
                    ByVal sync_nyukin As Global.System.Nullable(Of Integer),  _
                    ByVal sync_shiharai As Global.System.Nullable(Of Integer),  _
                    ByVal sync_nyukin_num As Global.System.Nullable(Of Integer),  _
                    ByVal sync_shiharai_num As Global.System.Nullable(Of Integer),  _
                    ByVal sale_tanto As Global.System.Nullable(Of Integer),  _
                    ByVal dt_create As Global.System.Nullable(Of Date),  _
                    ByVal c_create As Global.System.Nullable(Of Integer),  _
                    ByVal sele_section As Global.System.Nullable(Of Integer),  _
                    ByVal scale_kbn As Global.System.Nullable(Of Integer),  _
                    ByVal ScalePlus As Global.System.Nullable(Of Boolean),  _
                    ByVal FirstWeight As Global.System.Nullable(Of Decimal),  _
                    ByVal carry_kbn As Global.System.Nullable(Of Byte),  _
                    ByVal bit_tot As Global.System.Nullable(Of Boolean),  _
                    ByVal c_kumakey As Global.System.Nullable(Of Integer),  _
                    ByVal c_kumacar As Global.System.Nullable(Of Integer),  _
                    ByVal c_kuk_key As Global.System.Nullable(Of Integer),  _
                    ByVal c_kuk_car As Global.System.Nullable(Of Integer),  _
                    ByVal y_kuk_over As Global.System.Nullable(Of Byte),  _
                    ByVal y_regist As Global.System.Nullable(Of Byte),  _
                    ByVal c_input As Global.System.Nullable(Of Integer),  _
                    ByVal c_accept As Global.System.Nullable(Of Integer),  _
                    ByVal y_load As Global.System.Nullable(Of Byte),  _
                    ByVal y_crush As Global.System.Nullable(Of Byte),  _
                    ByVal y_fire As Global.System.Nullable(Of Byte),  _
                    ByVal y_carry As Global.System.Nullable(Of Byte),  _
                    ByVal b_she As Global.System.Nullable(Of Boolean),  _
                    ByVal c_scale As Global.System.Nullable(Of Integer),  _
                    ByVal sync_ocar_num As Global.System.Nullable(Of Integer),  _
                    ByVal bt_us_bulk As Global.System.Nullable(Of Boolean),  _
                    ByVal c_base As Global.System.Nullable(Of Integer),  _
                    ByVal Original_den_no As Integer,  _
                    ByVal Original_place_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_scale_date As Global.System.Nullable(Of Date),  _
                    ByVal Original_sta_time As Global.System.Nullable(Of Date),  _
                    ByVal Original_end_time As Global.System.Nullable(Of Date),  _
                    ByVal Original_scale_times As Global.System.Nullable(Of Integer),  _
                    ByVal Original_den_kbn As Global.System.Nullable(Of Integer),  _
                    ByVal Original_mani_number As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_car_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_car_kind As Global.System.Nullable(Of Integer),  _
                    ByVal Original_car_kbn As Global.System.Nullable(Of Integer),  _
                    ByVal Original_p_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_car_code_text As String,  _
                    ByVal Original_car_kind_text As String,  _
                    ByVal Original_p_code_text As String,  _
                    ByVal Original_kc_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_kcj_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ih_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ihj_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_it_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_is_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_isj_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_g_weight As Global.System.Nullable(Of Integer),  _
                    ByVal Original_e_weight As Global.System.Nullable(Of Integer),  _
                    ByVal Original_a_weight As Global.System.Nullable(Of Integer),  _
                    ByVal Original_n_weight As Global.System.Nullable(Of Integer),  _
                    ByVal Original_s_weight As Global.System.Nullable(Of Integer),  _
                    ByVal Original_m3_suryo As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_memo As String,  _
                    ByVal Original_sync_ichiro As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_sync_king As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_sync_ichiro_num As Global.System.Nullable(Of Integer),  _
                    ByVal Original_sync_king_num As Global.System.Nullable(Of Integer),  _
                    ByVal Original_kc_name As String,  _
                    ByVal Original_kcj_name As String,  _
                    ByVal Original_total_amount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_total_tax As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_total_m3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_total_t As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_total_kg As Global.System.Nullable(Of Integer),  _
                    ByVal Original_end_flag As Global.System.Nullable(Of Integer),  _
                    ByVal Original_u_date As Global.System.Nullable(Of Date),  _
                    ByVal Original_u_tanto As Global.System.Nullable(Of Integer),  _
                    ByVal Original_total_amount_shiire As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_total_tax_shiire As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_nyukin_number As Global.System.Nullable(Of Integer),  _
                    ByVal Original_sync_nyukin As Global.System.Nullable(Of Integer),  _
                    ByVal Original_sync_shiharai As Global.System.Nullable(Of Integer),  _
                    ByVal Original_sync_nyukin_num As Global.System.Nullable(Of Integer),  _
                    ByVal Original_sync_shiharai_num As Global.System.Nullable(Of Integer),  _
                    ByVal Original_sale_tanto As Global.System.Nullable(Of Integer),  _
                    ByVal Original_dt_create As Global.System.Nullable(Of Date),  _
                    ByVal Original_c_create As Global.System.Nullable(Of Integer),  _
                    ByVal Original_sele_section As Global.System.Nullable(Of Integer),  _
                    ByVal Original_scale_kbn As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ScalePlus As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_FirstWeight As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_carry_kbn As Global.System.Nullable(Of Byte),  _
                    ByVal Original_bit_tot As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_c_kumakey As Global.System.Nullable(Of Integer),  _
                    ByVal Original_c_kumacar As Global.System.Nullable(Of Integer),  _
                    ByVal Original_c_kuk_key As Global.System.Nullable(Of Integer),  _
                    ByVal Original_c_kuk_car As Global.System.Nullable(Of Integer),  _
                    ByVal Original_y_kuk_over As Global.System.Nullable(Of Byte),  _
                    ByVal Original_y_regist As Global.System.Nullable(Of Byte),  _
                    ByVal Original_c_input As Global.System.Nullable(Of Integer),  _
                    ByVal Original_c_accept As Global.System.Nullable(Of Integer),  _
                    ByVal Original_y_load As Global.System.Nullable(Of Byte),  _
                    ByVal Original_y_crush As Global.System.Nullable(Of Byte),  _
                    ByVal Original_y_fire As Global.System.Nullable(Of Byte),  _
                    ByVal Original_y_carry As Global.System.Nullable(Of Byte),  _
                    ByVal Original_b_she As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_c_scale As Global.System.Nullable(Of Integer),  _
                    ByVal Original_sync_ocar_num As Global.System.Nullable(Of Integer),  _
                    ByVal Original_bt_us_bulk As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_c_base As Global.System.Nullable(Of Integer)) As Integer
            Return Me.Update(place_code, scale_date, sta_time, end_time, scale_times, den_kbn, mani_number, car_code, car_kind, car_kbn, p_code, car_code_text, car_kind_text, p_code_text, kc_code, kcj_code, ih_code, ihj_code, it_code, is_code, isj_code, g_weight, e_weight, a_weight, n_weight, s_weight, m3_suryo, memo, sync_ichiro, sync_king, sync_ichiro_num, sync_king_num, kc_name, kcj_name, total_amount, total_tax, total_m3, total_t, total_kg, end_flag, u_date, u_tanto, total_amount_shiire, total_tax_shiire, nyukin_number, sync_nyukin, sync_shiharai, sync_nyukin_num, sync_shiharai_num, sale_tanto, dt_create, c_create, sele_section, scale_kbn, ScalePlus, FirstWeight, carry_kbn, bit_tot, c_kumakey, c_kumacar, c_kuk_key, c_kuk_car, y_kuk_over, y_regist, c_input, c_accept, y_load, y_crush, y_fire, y_carry, b_she, c_scale, sync_ocar_num, bt_us_bulk, c_base, Original_den_no, Original_place_code, Original_scale_date, Original_sta_time, Original_end_time, Original_scale_times, Original_den_kbn, Original_mani_number, Original_car_code, Original_car_kind, Original_car_kbn, Original_p_code, Original_car_code_text, Original_car_kind_text, Original_p_code_text, Original_kc_code, Original_kcj_code, Original_ih_code, Original_ihj_code, Original_it_code, Original_is_code, Original_isj_code, Original_g_weight, Original_e_weight, Original_a_weight, Original_n_weight, Original_s_weight, Original_m3_suryo, Original_memo, Original_sync_ichiro, Original_sync_king, Original_sync_ichiro_num, Original_sync_king_num, Original_kc_name, Original_kcj_name, Original_total_amount, Original_total_tax, Original_total_m3, Original_total_t, Original_total_kg, Original_end_flag, Original_u_date, Original_u_tanto, Original_total_amount_shiire, Original_total_tax_shiire, Original_nyukin_number, Original_sync_nyukin, Original_sync_shiharai, Original_sync_nyukin_num, Original_sync_shiharai_num, Original_sale_tanto, Original_dt_create, Original_c_create, Original_sele_section, Original_scale_kbn, Original_ScalePlus, Original_FirstWeight, Original_carry_kbn, Original_bit_tot, Original_c_kumakey, Original_c_kumacar, Original_c_kuk_key, Original_c_kuk_car, Original_y_kuk_over, Original_y_regist, Original_c_input, Original_c_accept, Original_y_load, Original_y_crush, Original_y_fire, Original_y_carry, Original_b_she, Original_c_scale, Original_sync_ocar_num, Original_bt_us_bulk, Original_c_base, Original_den_no)
        End Function
        
    End Class
    
End Namespace
