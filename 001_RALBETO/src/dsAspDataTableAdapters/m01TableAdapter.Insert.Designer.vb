Option Strict Off
Option Explicit On

Namespace dsAspDataTableAdapters
    
    Partial Public Class m01TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal h_code As Integer, ByVal kana As String, ByVal name As String, ByVal y_no As String, ByVal adr1 As String, ByVal adr2 As String, ByVal tel As String, ByVal fax As String, ByVal m02_no As Global.System.Nullable(Of Integer), ByVal ord_no As Global.System.Nullable(Of Integer), ByVal ctrt_no As Global.System.Nullable(Of Integer), ByVal usename_code1 As Global.System.Nullable(Of Integer), ByVal usename_code2 As Global.System.Nullable(Of Integer), ByVal usename_code3 As Global.System.Nullable(Of Integer), ByVal daihyou As String, ByVal gcode As String, ByVal tanto As String, ByVal yakushoku As String, ByVal sekininsha As String, ByVal area_code As Global.System.Nullable(Of Integer), ByVal r_kbn As Boolean, ByVal mani_kbn As Global.System.Nullable(Of Integer), ByVal jisha_kbn As Global.System.Nullable(Of Integer), ByVal emani_code As Global.System.Nullable(Of Decimal), ByVal dcnv_code As Global.System.Nullable(Of Decimal), ByVal hyouji_kbn As Global.System.Nullable(Of Boolean), ByVal DM_prn As Global.System.Nullable(Of Short), ByVal money As Global.System.Nullable(Of Decimal), ByVal money1 As Global.System.Nullable(Of Decimal), ByVal money2 As Global.System.Nullable(Of Decimal), ByVal money3 As Global.System.Nullable(Of Decimal), ByVal spare1 As String, ByVal spare2 As String, ByVal spare3 As String, ByVal sync_type As Global.System.Nullable(Of Boolean), ByVal sync_code As Global.System.Nullable(Of Integer), ByVal sync_number As Global.System.Nullable(Of Integer), ByVal shiro_number As Global.System.Nullable(Of Integer), ByVal learn_cnt As Global.System.Nullable(Of Integer), ByVal u_date As Global.System.Nullable(Of Date), ByVal u_tanto As Global.System.Nullable(Of Integer), ByVal PASSWORD As String, ByVal RALBETO_ID As Global.System.Nullable(Of Integer), ByVal EDI_NO As String, ByVal EDI_PASS As String, ByVal EDI_FLG As Global.System.Nullable(Of Boolean), ByVal EDI_MAIL As String, ByVal WEB_KBN As Global.System.Nullable(Of Short), ByVal EDI_TOPENPASS As String, ByVal EDI_SOPENPASS As String, ByVal DAIRI As Global.System.Nullable(Of Boolean), ByVal TYOKU As Global.System.Nullable(Of Boolean), ByVal COMP_H As Global.System.Nullable(Of Boolean), ByVal l_no_n As String, ByVal l_no_s As String, ByVal r_kbn_new As Global.System.Nullable(Of Integer), ByVal kuma_h_code As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(h_code,Integer)
            If (kana Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(kana,String)
            End If
            If (name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(name,String)
            End If
            If (y_no Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(y_no,String)
            End If
            If (adr1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(adr1,String)
            End If
            If (adr2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(adr2,String)
            End If
            If (tel Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(tel,String)
            End If
            If (fax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(fax,String)
            End If
            If (m02_no.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(m02_no.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (ord_no.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(ord_no.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (ctrt_no.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(ctrt_no.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (usename_code1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(usename_code1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (usename_code2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(usename_code2.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (usename_code3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(usename_code3.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (daihyou Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(daihyou,String)
            End If
            If (gcode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(gcode,String)
            End If
            If (tanto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(tanto,String)
            End If
            If (yakushoku Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(yakushoku,String)
            End If
            If (sekininsha Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(sekininsha,String)
            End If
            If (area_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(area_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(r_kbn,Boolean)
            If (mani_kbn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(mani_kbn.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (jisha_kbn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(jisha_kbn.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (emani_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(emani_code.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (dcnv_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(dcnv_code.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (hyouji_kbn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(hyouji_kbn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (DM_prn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(DM_prn.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (money.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(money.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (money1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(money1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (money2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(money2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (money3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(money3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (spare1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(spare1,String)
            End If
            If (spare2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(spare2,String)
            End If
            If (spare3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(spare3,String)
            End If
            If (sync_type.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(sync_type.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (sync_code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(sync_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (sync_number.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(sync_number.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (shiro_number.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(shiro_number.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (learn_cnt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(learn_cnt.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (u_date.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(u_date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (u_tanto.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(u_tanto.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (PASSWORD Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(PASSWORD,String)
            End If
            If (RALBETO_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(RALBETO_ID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (EDI_NO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(EDI_NO,String)
            End If
            If (EDI_PASS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(EDI_PASS,String)
            End If
            If (EDI_FLG.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(EDI_FLG.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (EDI_MAIL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(EDI_MAIL,String)
            End If
            If (WEB_KBN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(WEB_KBN.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (EDI_TOPENPASS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(EDI_TOPENPASS,String)
            End If
            If (EDI_SOPENPASS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(EDI_SOPENPASS,String)
            End If
            If (DAIRI.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(DAIRI.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (TYOKU.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(TYOKU.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (COMP_H.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(COMP_H.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (l_no_n Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(l_no_n,String)
            End If
            If (l_no_s Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(l_no_s,String)
            End If
            If (r_kbn_new.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(r_kbn_new.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (kuma_h_code Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(kuma_h_code,String)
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
