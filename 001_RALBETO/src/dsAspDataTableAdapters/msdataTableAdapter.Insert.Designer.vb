Namespace dsAspDataTableAdapters
    
    Partial Public Class msdataTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal h_code As Global.System.Nullable(Of Integer), ByVal ord_no As String, ByVal m_kbn As Global.System.Nullable(Of Short), ByVal mani_kbn As Global.System.Nullable(Of Integer), ByVal m_date As Global.System.Nullable(Of Date), ByVal m_no As Global.System.Nullable(Of Decimal), ByVal j_code As Global.System.Nullable(Of Integer), ByVal shozoku As String, ByVal shimei As String, ByVal t_kbn As Global.System.Nullable(Of Short), ByVal kind_code As Global.System.Nullable(Of Integer), ByVal name_code As Global.System.Nullable(Of Integer), ByVal quant As Global.System.Nullable(Of Decimal), ByVal un_code As Global.System.Nullable(Of Integer), ByVal fg_code As Global.System.Nullable(Of Integer), ByVal fg_name As String, ByVal yb_code1 As Global.System.Nullable(Of Integer), ByVal yb_name1 As String, ByVal co_code1 As Global.System.Nullable(Of Integer), ByVal sh_code1 As Global.System.Nullable(Of Integer), ByVal midd_dis As String, ByVal last_dis As String, ByVal last_s_code As Global.System.Nullable(Of Integer), ByVal last_sj_code As Global.System.Nullable(Of Integer), ByVal last_date As Global.System.Nullable(Of Date), ByVal s_code As Global.System.Nullable(Of Integer), ByVal s_l_no As Global.System.Nullable(Of Decimal), ByVal s_tanto As String, ByVal s_date As Global.System.Nullable(Of Date), ByVal sj_code As Global.System.Nullable(Of Integer), ByVal s2_tanto As String, ByVal ss_date As Global.System.Nullable(Of Date), ByVal ss_place As Global.System.Nullable(Of Integer), ByVal ss_scode As Global.System.Nullable(Of Integer), ByVal ss_sjcode As Global.System.Nullable(Of Integer), ByVal ss_number As String, ByVal ctrt_note As String, ByVal a_date As Global.System.Nullable(Of Date), ByVal d_date As Global.System.Nullable(Of Date), ByVal e_date As Global.System.Nullable(Of Date), ByVal printout As Global.System.Nullable(Of Boolean), ByVal jizenkyogi As String, ByVal kei_code As Global.System.Nullable(Of Integer), ByVal kei_name As String, ByVal notdisp As Global.System.Nullable(Of Boolean), ByVal Style As Global.System.Nullable(Of Integer), ByVal last_s_note As String, ByVal ss_snote As String, ByVal useLast_s_note As Global.System.Nullable(Of Boolean), ByVal useSs_snote As Global.System.Nullable(Of Boolean), ByVal note_com1 As String, ByVal sn_code As Global.System.Nullable(Of Integer), ByVal sn2_code As Global.System.Nullable(Of Integer), ByVal sf_code As Global.System.Nullable(Of Integer), ByVal hina_flag As Global.System.Nullable(Of Boolean), ByVal u_date As Global.System.Nullable(Of Date), ByVal u_tanto As Global.System.Nullable(Of Integer), ByVal king_num As Global.System.Nullable(Of Integer), ByVal king_sync As Global.System.Nullable(Of Boolean), ByVal sync_number As Global.System.Nullable(Of Integer), ByVal shiro_number As Global.System.Nullable(Of Integer), ByVal ss_tanto As String, ByVal ralbeto_id As Integer, ByVal web_kbn As Short, ByVal final_trader As Global.System.Nullable(Of Integer), ByVal h_quant As Global.System.Nullable(Of Decimal), ByVal h_un_code As Global.System.Nullable(Of Integer), ByVal s_quant As Global.System.Nullable(Of Decimal), ByVal s_un_code As Global.System.Nullable(Of Integer), ByVal final_co_code As Global.System.Nullable(Of Integer), ByVal final_sh_code As Global.System.Nullable(Of Integer), ByVal lock_kbn As Global.System.Nullable(Of Boolean), ByVal com_number1 As String, ByVal com_number2 As String, ByVal com_number3 As String, ByVal com_bikou1 As String, ByVal com_bikou2 As String, ByVal com_bikou3 As String, ByVal com_bikou4 As String, ByVal com_bikou5 As String, ByVal lock_date As Global.System.Nullable(Of Date), ByVal m01mail As String, ByVal sp_l_no As Global.System.Nullable(Of Decimal), ByVal himo_bikou As String, ByVal s_com_bikou As String, ByVal dai_himo_pattern As Global.System.Nullable(Of Integer), ByVal report As Global.System.Nullable(Of Integer)) As Integer
            If (h_code.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(h_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (ord_no Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(ord_no,String)
            End If
            If (m_kbn.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(m_kbn.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (mani_kbn.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(mani_kbn.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (m_date.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(m_date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (m_no.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(m_no.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (j_code.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(j_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (shozoku Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(shozoku,String)
            End If
            If (shimei Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(shimei,String)
            End If
            If (t_kbn.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(t_kbn.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (kind_code.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(kind_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (name_code.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(name_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (quant.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(quant.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (un_code.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(un_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (fg_code.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(fg_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (fg_name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(fg_name,String)
            End If
            If (yb_code1.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(yb_code1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (yb_name1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(yb_name1,String)
            End If
            If (co_code1.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(co_code1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (sh_code1.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(sh_code1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (midd_dis Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(midd_dis,String)
            End If
            If (last_dis Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(last_dis,String)
            End If
            If (last_s_code.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(last_s_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (last_sj_code.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(last_sj_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (last_date.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(last_date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (s_code.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(s_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (s_l_no.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(s_l_no.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (s_tanto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(s_tanto,String)
            End If
            If (s_date.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(s_date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (sj_code.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(sj_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (s2_tanto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(s2_tanto,String)
            End If
            If (ss_date.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(ss_date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (ss_place.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(ss_place.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (ss_scode.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(ss_scode.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (ss_sjcode.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(ss_sjcode.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (ss_number Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(ss_number,String)
            End If
            If (ctrt_note Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(ctrt_note,String)
            End If
            If (a_date.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(a_date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (d_date.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(d_date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (e_date.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(e_date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (printout.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(printout.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (jizenkyogi Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(jizenkyogi,String)
            End If
            If (kei_code.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(kei_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (kei_name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(kei_name,String)
            End If
            If (notdisp.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(notdisp.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Style.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Style.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (last_s_note Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(last_s_note,String)
            End If
            If (ss_snote Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(ss_snote,String)
            End If
            If (useLast_s_note.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(useLast_s_note.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (useSs_snote.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(useSs_snote.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (note_com1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(note_com1,String)
            End If
            If (sn_code.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(sn_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (sn2_code.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(sn2_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (sf_code.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(sf_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (hina_flag.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(hina_flag.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (u_date.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(u_date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (u_tanto.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(u_tanto.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (king_num.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(king_num.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (king_sync.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(king_sync.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (sync_number.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(sync_number.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (shiro_number.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(shiro_number.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (ss_tanto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(ss_tanto,String)
            End If
            Me.Adapter.InsertCommand.Parameters(62).Value = CType(ralbeto_id,Integer)
            Me.Adapter.InsertCommand.Parameters(63).Value = CType(web_kbn,Short)
            If (final_trader.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(final_trader.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (h_quant.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(h_quant.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (h_un_code.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(h_un_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (s_quant.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(s_quant.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (s_un_code.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(s_un_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (final_co_code.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(final_co_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (final_sh_code.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(final_sh_code.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (lock_kbn.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(lock_kbn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (com_number1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(com_number1,String)
            End If
            If (com_number2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(com_number2,String)
            End If
            If (com_number3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(com_number3,String)
            End If
            If (com_bikou1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("com_bikou1")
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(com_bikou1,String)
            End If
            If (com_bikou2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("com_bikou2")
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(com_bikou2,String)
            End If
            If (com_bikou3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("com_bikou3")
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(com_bikou3,String)
            End If
            If (com_bikou4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("com_bikou4")
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(com_bikou4,String)
            End If
            If (com_bikou5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("com_bikou5")
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(com_bikou5,String)
            End If
            If (lock_date.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(lock_date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (m01mail Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(m01mail,String)
            End If
            If (sp_l_no.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(sp_l_no.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (himo_bikou Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(himo_bikou,String)
            End If
            If (s_com_bikou Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(s_com_bikou,String)
            End If
            If (dai_himo_pattern.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(dai_himo_pattern.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (report.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(report.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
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
