Namespace dsSanpaiWEBTableAdapters
    
    Partial Public Class T_urihedTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal d_kbn As Short,  _
                    ByVal company_code As Global.System.Nullable(Of Integer),  _
                    ByVal uri_kbn As Global.System.Nullable(Of Short),  _
                    ByVal uri_date As Global.System.Nullable(Of Date),  _
                    ByVal nou_date As Global.System.Nullable(Of Date),  _
                    ByVal c_code As Global.System.Nullable(Of Integer),  _
                    ByVal c_name As String,  _
                    ByVal j_code As Global.System.Nullable(Of Integer),  _
                    ByVal j_name As String,  _
                    ByVal h_bikou As String,  _
                    ByVal t_code As Global.System.Nullable(Of Integer),  _
                    ByVal gyou_code As Global.System.Nullable(Of Integer),  _
                    ByVal b_code As Global.System.Nullable(Of Integer),  _
                    ByVal car_code As Global.System.Nullable(Of Integer),  _
                    ByVal car_kind As Global.System.Nullable(Of Integer),  _
                    ByVal p_code As Global.System.Nullable(Of Integer),  _
                    ByVal p_name As String,  _
                    ByVal cash_kbn As Global.System.Nullable(Of Short),  _
                    ByVal seikyu_no As Global.System.Nullable(Of Integer),  _
                    ByVal shime_kbn As Global.System.Nullable(Of Short),  _
                    ByVal s_sum_money As Global.System.Nullable(Of Decimal),  _
                    ByVal sum_zei As Global.System.Nullable(Of Decimal),  _
                    ByVal sh_money As Global.System.Nullable(Of Decimal),  _
                    ByVal sh_tax As Global.System.Nullable(Of Decimal),  _
                    ByVal key_num As Global.System.Nullable(Of Integer),  _
                    ByVal mden_no As Global.System.Nullable(Of Integer),  _
                    ByVal torihiki_kbn As Global.System.Nullable(Of Integer),  _
                    ByVal sync_number As Global.System.Nullable(Of Integer),  _
                    ByVal shiro_number As Global.System.Nullable(Of Integer),  _
                    ByVal sync_maker As Global.System.Nullable(Of Boolean),  _
                    ByVal keiyaku_number As Global.System.Nullable(Of Integer),  _
                    ByVal keiyaku_ym As Global.System.Nullable(Of Integer),  _
                    ByVal car_number_text As String,  _
                    ByVal car_kind_text As String,  _
                    ByVal u_date As Global.System.Nullable(Of Date),  _
                    ByVal u_tanto As Global.System.Nullable(Of Integer),  _
                    ByVal shiharai_no As Global.System.Nullable(Of Integer),  _
                    ByVal shime_kbn_shiharai As Global.System.Nullable(Of Short),  _
                    ByVal mani_number As Global.System.Nullable(Of Decimal),  _
                    ByVal ih_code As Global.System.Nullable(Of Integer),  _
                    ByVal ihj_code As Global.System.Nullable(Of Integer),  _
                    ByVal it_code As Global.System.Nullable(Of Integer),  _
                    ByVal is_code As Global.System.Nullable(Of Integer),  _
                    ByVal isj_code As Global.System.Nullable(Of Integer),  _
                    ByVal sync_nyukin As Global.System.Nullable(Of Integer),  _
                    ByVal sync_shiharai As Global.System.Nullable(Of Integer),  _
                    ByVal sync_nyukin_num As Global.System.Nullable(Of Integer),  _
                    ByVal sync_shiharai_num As Global.System.Nullable(Of Integer),  _
                    ByVal car_kbn As Global.System.Nullable(Of Integer),  _
                    ByVal shiire_kbn As Global.System.Nullable(Of Short),  _
                    ByVal s_number As String,  _
                    ByVal dt_create As Global.System.Nullable(Of Date),  _
                    ByVal c_create As Global.System.Nullable(Of Integer),  _
                    ByVal c_location As Global.System.Nullable(Of Integer),  _
                    ByVal c_course As Global.System.Nullable(Of Integer),  _
                    ByVal director As String,  _
                    ByVal Scale_Maker As Global.System.Nullable(Of Boolean),  _
                    ByVal TaxRate As Global.System.Nullable(Of Decimal),  _
                    ByVal num_count As Global.System.Nullable(Of Integer),  _
                    ByVal y_regist As Global.System.Nullable(Of Byte),  _
                    ByVal sync_ocar_num As Global.System.Nullable(Of Integer),  _
                    ByVal bt_us_bulk As Global.System.Nullable(Of Boolean),  _
                    ByVal c_base As Global.System.Nullable(Of Integer),  _
                    ByVal bt_done_bulk As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_den_no As Integer,  _
                    ByVal Original_d_kbn As Short,  _
                    ByVal Original_company_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_uri_kbn As Global.System.Nullable(Of Short),  _
                    ByVal Original_uri_date As Global.System.Nullable(Of Date),  _
                    ByVal Original_nou_date As Global.System.Nullable(Of Date),  _
                    ByVal Original_c_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_c_name As String,  _
                    ByVal Original_j_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_j_name As String,  _
                    ByVal Original_h_bikou As String,  _
                    ByVal Original_t_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_gyou_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_b_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_car_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_car_kind As Global.System.Nullable(Of Integer),  _
                    ByVal Original_p_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_p_name As String,  _
                    ByVal Original_cash_kbn As Global.System.Nullable(Of Short),  _
                    ByVal Original_seikyu_no As Global.System.Nullable(Of Integer),  _
                    ByVal Original_shime_kbn As Global.System.Nullable(Of Short),  _
                    ByVal Original_s_sum_money As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_sum_zei As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_sh_money As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_sh_tax As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_key_num As Global.System.Nullable(Of Integer),  _
                    ByVal Original_mden_no As Global.System.Nullable(Of Integer),  _
                    ByVal Original_torihiki_kbn As Global.System.Nullable(Of Integer),  _
                    ByVal Original_sync_number As Global.System.Nullable(Of Integer),  _
                    ByVal Original_shiro_number As Global.System.Nullable(Of Integer),  _
                    ByVal Original_sync_maker As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_keiyaku_number As Global.System.Nullable(Of Integer),  _
                    ByVal Original_keiyaku_ym As Global.System.Nullable(Of Integer),  _
                    ByVal Original_car_number_text As String,  _
                    ByVal Original_car_kind_text As String,  _
                    ByVal Original_u_date As Global.System.Nullable(Of Date),  _
                    ByVal Original_u_tanto As Global.System.Nullable(Of Integer),  _
                    ByVal Original_shiharai_no As Global.System.Nullable(Of Integer),  _
                    ByVal Original_shime_kbn_shiharai As Global.System.Nullable(Of Short),  _
                    ByVal Original_mani_number As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ih_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ihj_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_it_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_is_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_isj_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_sync_nyukin As Global.System.Nullable(Of Integer),  _
                    ByVal Original_sync_shiharai As Global.System.Nullable(Of Integer),  _
                    ByVal Original_sync_nyukin_num As Global.System.Nullable(Of Integer),  _
                    ByVal Original_sync_shiharai_num As Global.System.Nullable(Of Integer),  _
                    ByVal Original_car_kbn As Global.System.Nullable(Of Integer),  _
                    ByVal Original_shiire_kbn As Global.System.Nullable(Of Short),  _
                    ByVal Original_s_number As String,  _
                    ByVal Original_dt_create As Global.System.Nullable(Of Date),  _
                    ByVal Original_c_create As Global.System.Nullable(Of Integer),  _
                    ByVal Original_c_location As Global.System.Nullable(Of Integer),  _
                    ByVal Original_c_course As Global.System.Nullable(Of Integer),  _
                    ByVal Original_director As String,  _
                    ByVal Original_Scale_Maker As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TaxRate As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_num_count As Global.System.Nullable(Of Integer),  _
                    ByVal Original_y_regist As Global.System.Nullable(Of Byte),  _
                    ByVal Original_sync_ocar_num As Global.System.Nullable(Of Integer),  _
                    ByVal Original_bt_us_bulk As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_c_base As Global.System.Nullable(Of Integer),  _
                    ByVal Original_bt_done_bulk As Global.System.Nullable(Of Boolean)) As Integer
            Return Me.Update(d_kbn, company_code, uri_kbn, uri_date, nou_date, c_code, c_name, j_code, j_name, h_bikou, t_code, gyou_code, b_code, car_code, car_kind, p_code, p_name, cash_kbn, seikyu_no, shime_kbn, s_sum_money, sum_zei, sh_money, sh_tax, key_num, mden_no, torihiki_kbn, sync_number, shiro_number, sync_maker, keiyaku_number, keiyaku_ym, car_number_text, car_kind_text, u_date, u_tanto, shiharai_no, shime_kbn_shiharai, mani_number, ih_code, ihj_code, it_code, is_code, isj_code, sync_nyukin, sync_shiharai, sync_nyukin_num, sync_shiharai_num, car_kbn, shiire_kbn, s_number, dt_create, c_create, c_location, c_course, director, Scale_Maker, TaxRate, num_count, y_regist, sync_ocar_num, bt_us_bulk, c_base, bt_done_bulk, Original_den_no, Original_d_kbn, Original_company_code, Original_uri_kbn, Original_uri_date, Original_nou_date, Original_c_code, Original_c_name, Original_j_code, Original_j_name, Original_h_bikou, Original_t_code, Original_gyou_code, Original_b_code, Original_car_code, Original_car_kind, Original_p_code, Original_p_name, Original_cash_kbn, Original_seikyu_no, Original_shime_kbn, Original_s_sum_money, Original_sum_zei, Original_sh_money, Original_sh_tax, Original_key_num, Original_mden_no, Original_torihiki_kbn, Original_sync_number, Original_shiro_number, Original_sync_maker, Original_keiyaku_number, Original_keiyaku_ym, Original_car_number_text, Original_car_kind_text, Original_u_date, Original_u_tanto, Original_shiharai_no, Original_shime_kbn_shiharai, Original_mani_number, Original_ih_code, Original_ihj_code, Original_it_code, Original_is_code, Original_isj_code, Original_sync_nyukin, Original_sync_shiharai, Original_sync_nyukin_num, Original_sync_shiharai_num, Original_car_kbn, Original_shiire_kbn, Original_s_number, Original_dt_create, Original_c_create, Original_c_location, Original_c_course, Original_director, Original_Scale_Maker, Original_TaxRate, Original_num_count, Original_y_regist, Original_sync_ocar_num, Original_bt_us_bulk, Original_c_base, Original_bt_done_bulk, Original_den_no)
        End Function
        
    End Class
    
End Namespace
