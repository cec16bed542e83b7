Option Strict Off
Option Explicit On

Namespace dsAspDataTableAdapters
    
    Partial Public Class Cn_kaisyaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        '''<summary>
        '''Insert command
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal cnst As Integer,  _
                    ByVal name As String,  _
                    ByVal y_no As String,  _
                    ByVal adr1 As String,  _
                    ByVal adr2 As String,  _
                    ByVal tel As String,  _
                    ByVal fax As String,  _
                    ByVal uk_kbn As Global.System.Nullable(Of Short),  _
                    ByVal ji_shimebi As Global.System.Nullable(Of Integer),  _
                    ByVal in_s_date As Global.System.Nullable(Of Date),  _
                    ByVal in_e_date As Global.System.Nullable(Of Date),  _
                    ByVal in_ss_date As Global.System.Nullable(Of Date),  _
                    ByVal in_es_date As Global.System.Nullable(Of Date),  _
                    ByVal in_sk_date As Global.System.Nullable(Of Date),  _
                    ByVal seikyu_name As String,  _
                    ByVal u_date As Global.System.Nullable(Of Date),  _
                    ByVal u_tanto As Global.System.Nullable(Of Integer),  _
                    ByVal SEND_TANTO As String,  _
                    ByVal RALBETO_ID As Global.System.Nullable(Of Integer),  _
                    ByVal PASSWORD As String,  _
                    ByVal MAIL As String,  _
                    ByVal WEB_KBN As Global.System.Nullable(Of Short),  _
                    ByVal T_CODE As Global.System.Nullable(Of Integer),  _
                    ByVal S_CODE As Global.System.Nullable(Of Integer),  _
                    ByVal settle_mon As Global.System.Nullable(Of Short),  _
                    ByVal us_kbn As Global.System.Nullable(Of Short),  _
                    ByVal zei_uni As Global.System.Nullable(Of Short),  _
                    ByVal tax_cal As Global.System.Nullable(Of Short),  _
                    ByVal hasu As Global.System.Nullable(Of Short),  _
                    ByVal seikyu_shimebi As Global.System.Nullable(Of Short),  _
                    ByVal kaisyu_code As Global.System.Nullable(Of Short),  _
                    ByVal kaisyu_date As Global.System.Nullable(Of Short),  _
                    ByVal zei_uni_shiire As Global.System.Nullable(Of Short),  _
                    ByVal tax_cal_shiire As Global.System.Nullable(Of Short),  _
                    ByVal hasu_shiire As Global.System.Nullable(Of Short),  _
                    ByVal payment_shimebi As Global.System.Nullable(Of Short),  _
                    ByVal payment_code As Global.System.Nullable(Of Short),  _
                    ByVal payment_date As Global.System.Nullable(Of Short),  _
                    ByVal dt_stock_sta As Global.System.Nullable(Of Date),  _
                    ByVal logo_bill As Global.System.Nullable(Of Short),  _
                    ByVal logo_deliver As Global.System.Nullable(Of Short),  _
                    ByVal user_id As Global.System.Nullable(Of Integer),  _
                    ByVal s_pass As String,  _
                    ByVal h_code As Global.System.Nullable(Of Integer),  _
                    ByVal h_codes As Global.System.Nullable(Of Integer),  _
                    ByVal logo_estim As Global.System.Nullable(Of Short),  _
                    ByVal logo_stamp As Global.System.Nullable(Of Short),  _
                    ByVal y_honor_ur As Global.System.Nullable(Of Byte),  _
                    ByVal y_honor_sh As Global.System.Nullable(Of Byte),  _
                    ByVal logo_scale As Global.System.Nullable(Of Short),  _
                    ByVal logo_receipt As Global.System.Nullable(Of Short),  _
                    ByVal logo_payment As Global.System.Nullable(Of Short),  _
                    ByVal logo_invoice As Global.System.Nullable(Of Short),  _
                    ByVal t2_code As Global.System.Nullable(Of Integer),  _
                    ByVal t3_code As Global.System.Nullable(Of Integer),  _
                    ByVal s2_code As Global.System.Nullable(Of Integer),  _
                    ByVal s3_code As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(cnst,Integer)
            If (name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(name,String)
            End If
            If (y_no Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(y_no,String)
            End If
            If (adr1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(adr1,String)
            End If
            If (adr2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(adr2,String)
            End If
            If (tel Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(tel,String)
            End If
            If (fax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(fax,String)
            End If
            If (uk_kbn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(uk_kbn.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (ji_shimebi.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(ji_shimebi.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (in_s_date.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(in_s_date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (in_e_date.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(in_e_date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (in_ss_date.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(in_ss_date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (in_es_date.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(in_es_date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (in_sk_date.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(in_sk_date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (seikyu_name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(seikyu_name,String)
            End If
            If (u_date.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(u_date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (u_tanto.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(u_tanto.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (SEND_TANTO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(SEND_TANTO,String)
            End If
            If (RALBETO_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(RALBETO_ID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (PASSWORD Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(PASSWORD,String)
            End If
            If (MAIL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(MAIL,String)
            End If
            If (WEB_KBN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(WEB_KBN.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (T_CODE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(T_CODE.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (S_CODE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(S_CODE.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (settle_mon.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(settle_mon.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (us_kbn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(us_kbn.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (zei_uni.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(zei_uni.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (tax_cal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(tax_cal.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (hasu.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(hasu.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (seikyu_shimebi.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(seikyu_shimebi.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (kaisyu_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(kaisyu_code.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (kaisyu_date.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(kaisyu_date.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (zei_uni_shiire.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(zei_uni_shiire.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (tax_cal_shiire.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(tax_cal_shiire.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (hasu_shiire.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(hasu_shiire.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (payment_shimebi.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(payment_shimebi.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (payment_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(payment_code.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (payment_date.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(payment_date.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (dt_stock_sta.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(dt_stock_sta.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (logo_bill.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(logo_bill.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (logo_deliver.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(logo_deliver.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (user_id.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(user_id.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (s_pass Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(s_pass,String)
            End If
            If (h_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(h_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (h_codes.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(h_codes.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (logo_estim.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(logo_estim.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (logo_stamp.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(logo_stamp.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (y_honor_ur.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(y_honor_ur.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (y_honor_sh.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(y_honor_sh.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (logo_scale.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(logo_scale.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (logo_receipt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(logo_receipt.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (logo_payment.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(logo_payment.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (logo_invoice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(logo_invoice.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (t2_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(t2_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (t3_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(t3_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (s2_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(s2_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (s3_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(s3_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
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
