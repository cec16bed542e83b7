Option Strict Off
Option Explicit On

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
                    ByVal Original_c_base As Global.System.Nullable(Of Integer),  _
                    ByVal den_no As Integer) As Integer
            If (place_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(place_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (scale_date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(scale_date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (sta_time.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(sta_time.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (end_time.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(end_time.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (scale_times.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(scale_times.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (den_kbn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(den_kbn.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (mani_number.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(mani_number.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (car_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(car_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (car_kind.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(car_kind.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (car_kbn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(car_kbn.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (p_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(p_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (car_code_text Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(car_code_text,String)
            End If
            If (car_kind_text Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(car_kind_text,String)
            End If
            If (p_code_text Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(p_code_text,String)
            End If
            If (kc_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(kc_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (kcj_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(kcj_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (ih_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(ih_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (ihj_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(ihj_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (it_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(it_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (is_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(is_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (isj_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(isj_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (g_weight.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(g_weight.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (e_weight.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(e_weight.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (a_weight.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(a_weight.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (n_weight.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(n_weight.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (s_weight.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(s_weight.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (m3_suryo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(m3_suryo.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (memo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(memo,String)
            End If
            If (sync_ichiro.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(sync_ichiro.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (sync_king.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(sync_king.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (sync_ichiro_num.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(sync_ichiro_num.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (sync_king_num.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(sync_king_num.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (kc_name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(kc_name,String)
            End If
            If (kcj_name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(kcj_name,String)
            End If
            If (total_amount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(total_amount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (total_tax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(total_tax.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (total_m3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(total_m3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (total_t.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(total_t.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (total_kg.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(total_kg.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (end_flag.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(end_flag.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (u_date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(u_date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (u_tanto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(u_tanto.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (total_amount_shiire.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(total_amount_shiire.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (total_tax_shiire.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(total_tax_shiire.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (nyukin_number.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(nyukin_number.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (sync_nyukin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(sync_nyukin.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (sync_shiharai.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(sync_shiharai.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (sync_nyukin_num.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(sync_nyukin_num.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (sync_shiharai_num.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(sync_shiharai_num.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (sale_tanto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(sale_tanto.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (dt_create.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(dt_create.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (c_create.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(c_create.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (sele_section.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(sele_section.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (scale_kbn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(scale_kbn.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (ScalePlus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(ScalePlus.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (FirstWeight.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(FirstWeight.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (carry_kbn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(carry_kbn.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (bit_tot.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(bit_tot.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (c_kumakey.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(c_kumakey.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (c_kumacar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(c_kumacar.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (c_kuk_key.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(c_kuk_key.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (c_kuk_car.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(c_kuk_car.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (y_kuk_over.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(y_kuk_over.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (y_regist.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(y_regist.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (c_input.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(c_input.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (c_accept.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(c_accept.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (y_load.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(y_load.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (y_crush.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(y_crush.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (y_fire.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(y_fire.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (y_carry.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(y_carry.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (b_she.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(b_she.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (c_scale.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(c_scale.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (sync_ocar_num.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(sync_ocar_num.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (bt_us_bulk.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(bt_us_bulk.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (c_base.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(c_base.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_den_no,Integer)
            If (Original_place_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_place_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (Original_scale_date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_scale_date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (Original_sta_time.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_sta_time.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (Original_end_time.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_end_time.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (Original_scale_times.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_scale_times.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (Original_den_kbn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_den_kbn.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (Original_mani_number.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_mani_number.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (Original_car_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_car_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (Original_car_kind.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_car_kind.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (Original_car_kbn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_car_kbn.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (Original_p_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_p_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (Original_car_code_text Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_car_code_text,String)
            End If
            If (Original_car_kind_text Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_car_kind_text,String)
            End If
            If (Original_p_code_text Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_p_code_text,String)
            End If
            If (Original_kc_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_kc_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (Original_kcj_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_kcj_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (Original_ih_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_ih_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (Original_ihj_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_ihj_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (Original_it_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_it_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (Original_is_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_is_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (Original_isj_code.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_isj_code.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (Original_g_weight.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_g_weight.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (Original_e_weight.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_e_weight.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (Original_a_weight.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_a_weight.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (Original_n_weight.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_n_weight.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (Original_s_weight.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_s_weight.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (Original_m3_suryo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_m3_suryo.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (Original_memo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_memo,String)
            End If
            If (Original_sync_ichiro.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_sync_ichiro.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (Original_sync_king.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_sync_king.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (Original_sync_ichiro_num.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_sync_ichiro_num.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (Original_sync_king_num.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_sync_king_num.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (Original_kc_name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_kc_name,String)
            End If
            If (Original_kcj_name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_kcj_name,String)
            End If
            If (Original_total_amount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_total_amount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (Original_total_tax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_total_tax.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (Original_total_m3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_total_m3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (Original_total_t.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_total_t.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            End If
            If (Original_total_kg.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_total_kg.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            End If
            If (Original_end_flag.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_end_flag.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            If (Original_u_date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_u_date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            End If
            If (Original_u_tanto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_u_tanto.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            End If
            If (Original_total_amount_shiire.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_total_amount_shiire.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            End If
            If (Original_total_tax_shiire.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_total_tax_shiire.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            End If
            If (Original_nyukin_number.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_nyukin_number.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (Original_sync_nyukin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_sync_nyukin.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            End If
            If (Original_sync_shiharai.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_sync_shiharai.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            End If
            If (Original_sync_nyukin_num.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_sync_nyukin_num.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            End If
            If (Original_sync_shiharai_num.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_sync_shiharai_num.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (Original_sale_tanto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_sale_tanto.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (Original_dt_create.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_dt_create.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (Original_c_create.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_c_create.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (Original_sele_section.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_sele_section.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
            End If
            If (Original_scale_kbn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_scale_kbn.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = Global.System.DBNull.Value
            End If
            If (Original_ScalePlus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_ScalePlus.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = Global.System.DBNull.Value
            End If
            If (Original_FirstWeight.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_FirstWeight.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
            End If
            If (Original_carry_kbn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_carry_kbn.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = Global.System.DBNull.Value
            End If
            If (Original_bit_tot.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_bit_tot.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = Global.System.DBNull.Value
            End If
            If (Original_c_kumakey.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_c_kumakey.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = Global.System.DBNull.Value
            End If
            If (Original_c_kumacar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_c_kumacar.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = Global.System.DBNull.Value
            End If
            If (Original_c_kuk_key.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_c_kuk_key.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = Global.System.DBNull.Value
            End If
            If (Original_c_kuk_car.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_c_kuk_car.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = Global.System.DBNull.Value
            End If
            If (Original_y_kuk_over.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_y_kuk_over.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = Global.System.DBNull.Value
            End If
            If (Original_y_regist.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_y_regist.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = Global.System.DBNull.Value
            End If
            If (Original_c_input.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_c_input.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
            End If
            If (Original_c_accept.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_c_accept.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = Global.System.DBNull.Value
            End If
            If (Original_y_load.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_y_load.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = Global.System.DBNull.Value
            End If
            If (Original_y_crush.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_y_crush.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = Global.System.DBNull.Value
            End If
            If (Original_y_fire.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_y_fire.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = Global.System.DBNull.Value
            End If
            If (Original_y_carry.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_y_carry.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = Global.System.DBNull.Value
            End If
            If (Original_b_she.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_b_she.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = Global.System.DBNull.Value
            End If
            If (Original_c_scale.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_c_scale.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = Global.System.DBNull.Value
            End If
            If (Original_sync_ocar_num.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_sync_ocar_num.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = Global.System.DBNull.Value
            End If
            If (Original_bt_us_bulk.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_bt_us_bulk.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = Global.System.DBNull.Value
            End If
            If (Original_c_base.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_c_base.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(226).Value = CType(den_no,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
