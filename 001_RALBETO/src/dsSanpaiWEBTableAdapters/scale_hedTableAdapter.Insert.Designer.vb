Option Strict Off
Option Explicit On

Namespace dsSanpaiWEBTableAdapters
    
    Partial Public Class scale_hedTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal place_code As Global.System.Nullable(Of Integer), ByVal scale_date As Global.System.Nullable(Of Date), ByVal sta_time As Global.System.Nullable(Of Date), ByVal end_time As Global.System.Nullable(Of Date), ByVal scale_times As Global.System.Nullable(Of Integer), ByVal den_kbn As Global.System.Nullable(Of Integer), ByVal mani_number As Global.System.Nullable(Of Decimal), ByVal car_code As Global.System.Nullable(Of Integer), ByVal car_kind As Global.System.Nullable(Of Integer), ByVal car_kbn As Global.System.Nullable(Of Integer), ByVal p_code As Global.System.Nullable(Of Integer), ByVal car_code_text As String, ByVal car_kind_text As String, ByVal p_code_text As String, ByVal kc_code As Global.System.Nullable(Of Integer), ByVal kcj_code As Global.System.Nullable(Of Integer), ByVal ih_code As Global.System.Nullable(Of Integer), ByVal ihj_code As Global.System.Nullable(Of Integer), ByVal it_code As Global.System.Nullable(Of Integer), ByVal is_code As Global.System.Nullable(Of Integer), ByVal isj_code As Global.System.Nullable(Of Integer), ByVal g_weight As Global.System.Nullable(Of Integer), ByVal e_weight As Global.System.Nullable(Of Integer), ByVal a_weight As Global.System.Nullable(Of Integer), ByVal n_weight As Global.System.Nullable(Of Integer), ByVal s_weight As Global.System.Nullable(Of Integer), ByVal m3_suryo As Global.System.Nullable(Of Decimal), ByVal memo As String, ByVal sync_ichiro As Global.System.Nullable(Of Boolean), ByVal sync_king As Global.System.Nullable(Of Boolean), ByVal sync_ichiro_num As Global.System.Nullable(Of Integer), ByVal sync_king_num As Global.System.Nullable(Of Integer), ByVal kc_name As String, ByVal kcj_name As String, ByVal total_amount As Global.System.Nullable(Of Decimal), ByVal total_tax As Global.System.Nullable(Of Decimal), ByVal total_m3 As Global.System.Nullable(Of Decimal), ByVal total_t As Global.System.Nullable(Of Decimal), ByVal total_kg As Global.System.Nullable(Of Integer), ByVal end_flag As Global.System.Nullable(Of Integer), ByVal u_date As Global.System.Nullable(Of Date), ByVal u_tanto As Global.System.Nullable(Of Integer), ByVal total_amount_shiire As Global.System.Nullable(Of Decimal), ByVal total_tax_shiire As Global.System.Nullable(Of Decimal), ByVal nyukin_number As Global.System.Nullable(Of Integer), ByVal sync_nyukin As Global.System.Nullable(Of Integer), ByVal sync_shiharai As Global.System.Nullable(Of Integer), ByVal sync_nyukin_num As Global.System.Nullable(Of Integer), ByVal sync_shiharai_num As Global.System.Nullable(Of Integer), ByVal sale_tanto As Global.System.Nullable(Of Integer), ByVal dt_create As Global.System.Nullable(Of Date), ByVal c_create As Global.System.Nullable(Of Integer), ByVal sele_section As Global.System.Nullable(Of Integer), ByVal scale_kbn As Global.System.Nullable(Of Integer), ByVal ScalePlus As Global.System.Nullable(Of Boolean), ByVal FirstWeight As Global.System.Nullable(Of Decimal), ByVal carry_kbn As Global.System.Nullable(Of Byte), ByVal bit_tot As Global.System.Nullable(Of Boolean), ByVal c_kumakey As Global.System.Nullable(Of Integer), ByVal c_kumacar As Global.System.Nullable(Of Integer), ByVal c_kuk_key As Global.System.Nullable(Of Integer), ByVal c_kuk_car As Global.System.Nullable(Of Integer), ByVal y_kuk_over As Global.System.Nullable(Of Byte), ByVal y_regist As Global.System.Nullable(Of Byte), ByVal c_input As Global.System.Nullable(Of Integer), ByVal c_accept As Global.System.Nullable(Of Integer), ByVal y_load As Global.System.Nullable(Of Byte), ByVal y_crush As Global.System.Nullable(Of Byte), ByVal y_fire As Global.System.Nullable(Of Byte), ByVal y_carry As Global.System.Nullable(Of Byte), ByVal b_she As Global.System.Nullable(Of Boolean), ByVal c_scale As Global.System.Nullable(Of Integer), ByVal sync_ocar_num As Global.System.Nullable(Of Integer), ByVal bt_us_bulk As Global.System.Nullable(Of Boolean), ByVal c_base As Global.System.Nullable(Of Integer)) As Integer
            If (place_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(place_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (scale_date.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(scale_date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (sta_time.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(sta_time.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (end_time.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(end_time.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (scale_times.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(scale_times.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (den_kbn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(den_kbn.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (mani_number.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(mani_number.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (car_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(car_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (car_kind.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(car_kind.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (car_kbn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(car_kbn.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (p_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(p_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (car_code_text Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(car_code_text,String)
            End If
            If (car_kind_text Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(car_kind_text,String)
            End If
            If (p_code_text Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(p_code_text,String)
            End If
            If (kc_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(kc_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (kcj_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(kcj_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (ih_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(ih_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (ihj_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(ihj_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (it_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(it_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (is_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(is_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (isj_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(isj_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (g_weight.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(g_weight.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (e_weight.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(e_weight.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (a_weight.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(a_weight.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (n_weight.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(n_weight.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (s_weight.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(s_weight.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (m3_suryo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(m3_suryo.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (memo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(memo,String)
            End If
            If (sync_ichiro.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(sync_ichiro.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (sync_king.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(sync_king.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (sync_ichiro_num.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(sync_ichiro_num.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (sync_king_num.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(sync_king_num.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (kc_name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(kc_name,String)
            End If
            If (kcj_name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(kcj_name,String)
            End If
            If (total_amount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(total_amount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (total_tax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(total_tax.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (total_m3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(total_m3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (total_t.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(total_t.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (total_kg.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(total_kg.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (end_flag.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(end_flag.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (u_date.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(u_date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (u_tanto.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(u_tanto.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (total_amount_shiire.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(total_amount_shiire.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (total_tax_shiire.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(total_tax_shiire.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (nyukin_number.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(nyukin_number.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (sync_nyukin.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(sync_nyukin.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (sync_shiharai.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(sync_shiharai.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (sync_nyukin_num.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(sync_nyukin_num.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (sync_shiharai_num.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(sync_shiharai_num.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (sale_tanto.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(sale_tanto.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (dt_create.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(dt_create.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (c_create.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(c_create.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (sele_section.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(sele_section.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (scale_kbn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(scale_kbn.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (ScalePlus.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(ScalePlus.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (FirstWeight.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(FirstWeight.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (carry_kbn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(carry_kbn.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (bit_tot.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(bit_tot.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (c_kumakey.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(c_kumakey.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (c_kumacar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(c_kumacar.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (c_kuk_key.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(c_kuk_key.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (c_kuk_car.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(c_kuk_car.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (y_kuk_over.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(y_kuk_over.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (y_regist.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(y_regist.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (c_input.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(c_input.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (c_accept.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(c_accept.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (y_load.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(y_load.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (y_crush.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(y_crush.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (y_fire.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(y_fire.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (y_carry.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(y_carry.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (b_she.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(b_she.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (c_scale.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(c_scale.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (sync_ocar_num.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(sync_ocar_num.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (bt_us_bulk.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(bt_us_bulk.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (c_base.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(c_base.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
