Option Strict Off
Option Explicit On

Namespace dsAspDataTableAdapters
    
    Partial Public Class m01TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal kana As String,  _
                    ByVal name As String,  _
                    ByVal y_no As String,  _
                    ByVal adr1 As String,  _
                    ByVal adr2 As String,  _
                    ByVal tel As String,  _
                    ByVal fax As String,  _
                    ByVal m02_no As Global.System.Nullable(Of Integer),  _
                    ByVal ord_no As Global.System.Nullable(Of Integer),  _
                    ByVal ctrt_no As Global.System.Nullable(Of Integer),  _
                    ByVal usename_code1 As Global.System.Nullable(Of Integer),  _
                    ByVal usename_code2 As Global.System.Nullable(Of Integer),  _
                    ByVal usename_code3 As Global.System.Nullable(Of Integer),  _
                    ByVal daihyou As String,  _
                    ByVal gcode As String,  _
                    ByVal tanto As String,  _
                    ByVal yakushoku As String,  _
                    ByVal sekininsha As String,  _
                    ByVal area_code As Global.System.Nullable(Of Integer),  _
                    ByVal r_kbn As Boolean,  _
                    ByVal mani_kbn As Global.System.Nullable(Of Integer),  _
                    ByVal jisha_kbn As Global.System.Nullable(Of Integer),  _
                    ByVal emani_code As Global.System.Nullable(Of Decimal),  _
                    ByVal dcnv_code As Global.System.Nullable(Of Decimal),  _
                    ByVal hyouji_kbn As Global.System.Nullable(Of Boolean),  _
                    ByVal DM_prn As Global.System.Nullable(Of Short),  _
                    ByVal money As Global.System.Nullable(Of Decimal),  _
                    ByVal money1 As Global.System.Nullable(Of Decimal),  _
                    ByVal money2 As Global.System.Nullable(Of Decimal),  _
                    ByVal money3 As Global.System.Nullable(Of Decimal),  _
                    ByVal spare1 As String,  _
                    ByVal spare2 As String,  _
                    ByVal spare3 As String,  _
                    ByVal sync_type As Global.System.Nullable(Of Boolean),  _
                    ByVal sync_code As Global.System.Nullable(Of Integer),  _
                    ByVal sync_number As Global.System.Nullable(Of Integer),  _
                    ByVal shiro_number As Global.System.Nullable(Of Integer),  _
                    ByVal learn_cnt As Global.System.Nullable(Of Integer),  _
                    ByVal u_date As Global.System.Nullable(Of Date),  _
                    ByVal u_tanto As Global.System.Nullable(Of Integer),  _
                    ByVal PASSWORD As String,  _
                    ByVal RALBETO_ID As Global.System.Nullable(Of Integer),  _
                    ByVal EDI_NO As String,  _
                    ByVal EDI_PASS As String,  _
                    ByVal EDI_FLG As Global.System.Nullable(Of Boolean),  _
                    ByVal EDI_MAIL As String,  _
                    ByVal WEB_KBN As Global.System.Nullable(Of Short),  _
                    ByVal EDI_TOPENPASS As String,  _
                    ByVal EDI_SOPENPASS As String,  _
                    ByVal DAIRI As Global.System.Nullable(Of Boolean),  _
                    ByVal TYOKU As Global.System.Nullable(Of Boolean),  _
                    ByVal COMP_H As Global.System.Nullable(Of Boolean),  _
                    ByVal l_no_n As String,  _
                    ByVal l_no_s As String,  _
                    ByVal r_kbn_new As Global.System.Nullable(Of Integer),  _
                    ByVal kuma_h_code As String,  _
                    ByVal Original_h_code As Integer,  _
                    ByVal Original_kana As String,  _
                    ByVal Original_name As String,  _
                    ByVal Original_y_no As String,  _
                    ByVal Original_adr1 As String,  _
                    ByVal Original_adr2 As String,  _
                    ByVal Original_tel As String,  _
                    ByVal Original_fax As String,  _
                    ByVal Original_m02_no As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ord_no As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ctrt_no As Global.System.Nullable(Of Integer),  _
                    ByVal Original_usename_code1 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_usename_code2 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_usename_code3 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_daihyou As String,  _
                    ByVal Original_gcode As String,  _
                    ByVal Original_tanto As String,  _
                    ByVal Original_yakushoku As String,  _
                    ByVal Original_sekininsha As String,  _
                    ByVal Original_area_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_r_kbn As Boolean,  _
                    ByVal Original_mani_kbn As Global.System.Nullable(Of Integer),  _
                    ByVal Original_jisha_kbn As Global.System.Nullable(Of Integer),  _
                    ByVal Original_emani_code As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_dcnv_code As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_hyouji_kbn As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_DM_prn As Global.System.Nullable(Of Short),  _
                    ByVal Original_money As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_money1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_money2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_money3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_spare1 As String,  _
                    ByVal Original_spare2 As String,  _
                    ByVal Original_spare3 As String,  _
                    ByVal Original_sync_type As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_sync_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_sync_number As Global.System.Nullable(Of Integer),  _
                    ByVal Original_shiro_number As Global.System.Nullable(Of Integer),  _
                    ByVal Original_learn_cnt As Global.System.Nullable(Of Integer),  _
                    ByVal Original_u_date As Global.System.Nullable(Of Date),  _
                    ByVal Original_u_tanto As Global.System.Nullable(Of Integer),  _
                    ByVal Original_PASSWORD As String,  _
                    ByVal Original_RALBETO_ID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_EDI_NO As String,  _
                    ByVal Original_EDI_PASS As String,  _
                    ByVal Original_EDI_FLG As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_EDI_MAIL As String,  _
                    ByVal Original_WEB_KBN As Global.System.Nullable(Of Short),  _
                    ByVal Original_EDI_TOPENPASS As String,  _
                    ByVal Original_EDI_SOPENPASS As String,  _
                    ByVal Original_DAIRI As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TYOKU As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_COMP_H As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_l_no_n As String,  _
                    ByVal Original_l_no_s As String,  _
                    ByVal Original_r_kbn_new As Global.System.Nullable(Of Integer),  _
                    ByVal Original_kuma_h_code As String) As Integer
            Return Me.Update(Original_h_code, kana, name, y_no, adr1, adr2, tel, fax, m02_no, ord_no, ctrt_no, usename_code1, usename_code2, usename_code3, daihyou, gcode, tanto, yakushoku, sekininsha, area_code, r_kbn, mani_kbn, _
                    jisha_kbn, emani_code, dcnv_code, hyouji_kbn, DM_prn, money, money1, money2, money3, spare1, spare2, spare3, sync_type, sync_code, sync_number, shiro_number, learn_cnt, u_date, u_tanto, PASSWORD, RALBETO_ID, EDI_NO, EDI_PASS, _
                    EDI_FLG, EDI_MAIL, WEB_KBN, EDI_TOPENPASS, EDI_SOPENPASS, DAIRI, TYOKU, COMP_H, l_no_n, l_no_s, r_kbn_new, kuma_h_code, Original_h_code, Original_kana, Original_name, Original_y_no, Original_adr1, Original_adr2, Original_tel, Original_fax, Original_m02_no, Original_ord_no, _
                    Original_ctrt_no, Original_usename_code1, Original_usename_code2, Original_usename_code3, Original_daihyou, Original_gcode, Original_tanto, Original_yakushoku, Original_sekininsha, Original_area_code, Original_r_kbn, Original_mani_kbn, Original_jisha_kbn, Original_emani_code, Original_dcnv_code, Original_hyouji_kbn, Original_DM_prn, Original_money, Original_money1, Original_money2, Original_money3, Original_spare1, Original_spare2, _
                    Original_spare3, Original_sync_type, Original_sync_code, Original_sync_number, Original_shiro_number, Original_learn_cnt, Original_u_date, Original_u_tanto, Original_PASSWORD, Original_RALBETO_ID, Original_EDI_NO, Original_EDI_PASS, Original_EDI_FLG, Original_EDI_MAIL, Original_WEB_KBN, Original_EDI_TOPENPASS, Original_EDI_SOPENPASS, Original_DAIRI, Original_TYOKU, Original_COMP_H, Original_l_no_n, _
                    Original_l_no_s, Original_r_kbn_new, Original_kuma_h_code)
        End Function
    End Class
    
End Namespace
