Option Strict Off
Option Explicit On

Namespace dsAspDataTableAdapters
    
    Partial Public Class Cn_kaisyaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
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
                    ByVal s3_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_cnst As Integer,  _
                    ByVal Original_name As String,  _
                    ByVal Original_y_no As String,  _
                    ByVal Original_adr1 As String,  _
                    ByVal Original_adr2 As String,  _
                    ByVal Original_tel As String,  _
                    ByVal Original_fax As String,  _
                    ByVal Original_uk_kbn As Global.System.Nullable(Of Short),  _
                    ByVal Original_ji_shimebi As Global.System.Nullable(Of Integer),  _
                    ByVal Original_in_s_date As Global.System.Nullable(Of Date),  _
                    ByVal Original_in_e_date As Global.System.Nullable(Of Date),  _
                    ByVal Original_in_ss_date As Global.System.Nullable(Of Date),  _
                    ByVal Original_in_es_date As Global.System.Nullable(Of Date),  _
                    ByVal Original_in_sk_date As Global.System.Nullable(Of Date),  _
                    ByVal Original_seikyu_name As String,  _
                    ByVal Original_u_date As Global.System.Nullable(Of Date),  _
                    ByVal Original_u_tanto As Global.System.Nullable(Of Integer),  _
                    ByVal Original_SEND_TANTO As String,  _
                    ByVal Original_RALBETO_ID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_PASSWORD As String,  _
                    ByVal Original_MAIL As String,  _
                    ByVal Original_WEB_KBN As Global.System.Nullable(Of Short),  _
                    ByVal Original_T_CODE As Global.System.Nullable(Of Integer),  _
                    ByVal Original_S_CODE As Global.System.Nullable(Of Integer),  _
                    ByVal Original_settle_mon As Global.System.Nullable(Of Short),  _
                    ByVal Original_us_kbn As Global.System.Nullable(Of Short),  _
                    ByVal Original_zei_uni As Global.System.Nullable(Of Short),  _
                    ByVal Original_tax_cal As Global.System.Nullable(Of Short),  _
                    ByVal Original_hasu As Global.System.Nullable(Of Short),  _
                    ByVal Original_seikyu_shimebi As Global.System.Nullable(Of Short),  _
                    ByVal Original_kaisyu_code As Global.System.Nullable(Of Short),  _
                    ByVal Original_kaisyu_date As Global.System.Nullable(Of Short),  _
                    ByVal Original_zei_uni_shiire As Global.System.Nullable(Of Short),  _
                    ByVal Original_tax_cal_shiire As Global.System.Nullable(Of Short),  _
                    ByVal Original_hasu_shiire As Global.System.Nullable(Of Short),  _
                    ByVal Original_payment_shimebi As Global.System.Nullable(Of Short),  _
                    ByVal Original_payment_code As Global.System.Nullable(Of Short),  _
                    ByVal Original_payment_date As Global.System.Nullable(Of Short),  _
                    ByVal Original_dt_stock_sta As Global.System.Nullable(Of Date),  _
                    ByVal Original_logo_bill As Global.System.Nullable(Of Short),  _
                    ByVal Original_logo_deliver As Global.System.Nullable(Of Short),  _
                    ByVal Original_user_id As Global.System.Nullable(Of Integer),  _
                    ByVal Original_s_pass As String,  _
                    ByVal Original_h_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_h_codes As Global.System.Nullable(Of Integer),  _
                    ByVal Original_logo_estim As Global.System.Nullable(Of Short),  _
                    ByVal Original_logo_stamp As Global.System.Nullable(Of Short),  _
                    ByVal Original_y_honor_ur As Global.System.Nullable(Of Byte),  _
                    ByVal Original_y_honor_sh As Global.System.Nullable(Of Byte),  _
                    ByVal Original_logo_scale As Global.System.Nullable(Of Short),  _
                    ByVal Original_logo_receipt As Global.System.Nullable(Of Short),  _
                    ByVal Original_logo_payment As Global.System.Nullable(Of Short),  _
                    ByVal Original_logo_invoice As Global.System.Nullable(Of Short),  _
                    ByVal Original_t2_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_t3_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_s2_code As Global.System.Nullable(Of Integer),  _
                    ByVal Original_s3_code As Global.System.Nullable(Of Integer)) As Integer
            Return Me.Update(Original_cnst, name, y_no, adr1, adr2, tel, fax, uk_kbn, ji_shimebi, in_s_date, in_e_date, in_ss_date, in_es_date, in_sk_date, seikyu_name, u_date, u_tanto, SEND_TANTO, RALBETO_ID, PASSWORD, MAIL, WEB_KBN, T_CODE, S_CODE, settle_mon, us_kbn, zei_uni, tax_cal, hasu, seikyu_shimebi, kaisyu_code, kaisyu_date, zei_uni_shiire, tax_cal_shiire, hasu_shiire, payment_shimebi, payment_code, payment_date, dt_stock_sta, logo_bill, logo_deliver, user_id, s_pass, h_code, h_codes, logo_estim, logo_stamp, y_honor_ur, y_honor_sh, logo_scale, logo_receipt, logo_payment, logo_invoice, t2_code, t3_code, s2_code, s3_code, Original_cnst, Original_name, Original_y_no, Original_adr1, Original_adr2, Original_tel, Original_fax, Original_uk_kbn, Original_ji_shimebi, Original_in_s_date, Original_in_e_date, Original_in_ss_date, Original_in_es_date, Original_in_sk_date, Original_seikyu_name, Original_u_date, Original_u_tanto, Original_SEND_TANTO, Original_RALBETO_ID, Original_PASSWORD, Original_MAIL, Original_WEB_KBN, Original_T_CODE, Original_S_CODE, Original_settle_mon, Original_us_kbn, Original_zei_uni, Original_tax_cal, Original_hasu, Original_seikyu_shimebi, Original_kaisyu_code, Original_kaisyu_date, Original_zei_uni_shiire, Original_tax_cal_shiire, Original_hasu_shiire, Original_payment_shimebi, Original_payment_code, Original_payment_date, Original_dt_stock_sta, Original_logo_bill, Original_logo_deliver, Original_user_id, Original_s_pass, Original_h_code, Original_h_codes, Original_logo_estim, Original_logo_stamp, Original_y_honor_ur, Original_y_honor_sh, Original_logo_scale, Original_logo_receipt, Original_logo_payment, Original_logo_invoice, Original_t2_code, Original_t3_code, Original_s2_code, Original_s3_code)
        End Function
    End Class
    
End Namespace
