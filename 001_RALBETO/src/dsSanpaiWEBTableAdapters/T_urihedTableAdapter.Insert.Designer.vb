Namespace dsSanpaiWEBTableAdapters
    
    Partial Public Class T_urihedTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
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
                    ByVal bt_done_bulk As Global.System.Nullable(Of Boolean)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(d_kbn,Short)
            If (company_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(company_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (uri_kbn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(uri_kbn.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (uri_date.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(uri_date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (nou_date.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(nou_date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (c_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(c_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (c_name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(c_name,String)
            End If
            If (j_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(j_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (j_name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(j_name,String)
            End If
            If (h_bikou Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(h_bikou,String)
            End If
            If (t_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(t_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (gyou_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(gyou_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (b_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(b_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (car_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(car_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (car_kind.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(car_kind.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (p_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(p_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (p_name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(p_name,String)
            End If
            If (cash_kbn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(cash_kbn.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (seikyu_no.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(seikyu_no.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (shime_kbn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(shime_kbn.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (s_sum_money.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(s_sum_money.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (sum_zei.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(sum_zei.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (sh_money.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(sh_money.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (sh_tax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(sh_tax.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (key_num.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(key_num.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (mden_no.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(mden_no.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (torihiki_kbn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(torihiki_kbn.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (sync_number.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(sync_number.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (shiro_number.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(shiro_number.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (sync_maker.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(sync_maker.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (keiyaku_number.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(keiyaku_number.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (keiyaku_ym.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(keiyaku_ym.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (car_number_text Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(car_number_text,String)
            End If
            If (car_kind_text Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(car_kind_text,String)
            End If
            If (u_date.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(u_date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (u_tanto.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(u_tanto.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (shiharai_no.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(shiharai_no.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (shime_kbn_shiharai.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(shime_kbn_shiharai.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (mani_number.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(mani_number.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (ih_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(ih_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (ihj_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(ihj_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (it_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(it_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (is_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(is_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (isj_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(isj_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (sync_nyukin.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(sync_nyukin.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (sync_shiharai.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(sync_shiharai.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (sync_nyukin_num.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(sync_nyukin_num.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (sync_shiharai_num.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(sync_shiharai_num.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (car_kbn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(car_kbn.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (shiire_kbn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(shiire_kbn.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (s_number Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(s_number,String)
            End If
            If (dt_create.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(dt_create.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (c_create.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(c_create.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (c_location.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(c_location.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (c_course.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(c_course.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (director Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(director,String)
            End If
            If (Scale_Maker.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(Scale_Maker.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (TaxRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(TaxRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (num_count.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(num_count.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (y_regist.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(y_regist.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (sync_ocar_num.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(sync_ocar_num.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (bt_us_bulk.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(bt_us_bulk.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (c_base.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(c_base.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (bt_done_bulk.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(bt_done_bulk.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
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
