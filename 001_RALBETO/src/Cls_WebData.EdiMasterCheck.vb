' Validates one manifest DataRow in stages before it is sent electronically: the issuer, each of
' up to three transport sections, the disposer, the final disposal, and the waste codes. The
' checks read master data through CAsp lookups, and GetM06Jisya_ reads the m06 table directly.
' None of them changes the row or any shared state. Each check shows a MessageBox at the first
' problem and returns False, either through Exit Function with the Boolean default or by leaving
' its flag False. True means every applicable rule passed, and a stage whose trigger fields are
' empty passes without checking.
Option Strict Off
Imports RALBETO.dsAspData
Imports RALBETO.dsAspDataTableAdapters
Imports RALBETO.ASP_crypt
Imports GrapeCity.Win.Input
Imports RALBETO.Cls_KingCommonData

Partial Public Class Cls_WebData
    Implements IDisposable



#Region "データ抽出 KeyManifest"
    ''' <summary>
    ''' Checks the issuer and the basic manifest fields in a fixed order and reports only the first
    ''' failure. Returns True only when the else branch reaches the end. The issuer and site codes
    ''' must be non-zero, the issuer's field 21 must be non-empty, and both addresses must contain a
    ''' prefecture name.
    ''' </summary>
    Private Function EdiM01Check_(ByVal dr As DataRow, ByVal bFuture As Boolean) As Boolean
        Dim m0621 As String = ""
        Dim sM0301 As String = ""
        Dim bRtn As Boolean = False

        If dr("h_code") Is Nothing OrElse CInt(dr("h_code")) = 0 Then
            MessageBox.Show("排出事業者が未設定です。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        ElseIf dr("j_code") Is Nothing OrElse CInt(dr("j_code")) = 0 Then
            MessageBox.Show("排出事業場が未設定です。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        ElseIf CAsp.GetM01(CInt(dr("h_code")), 21) = "" Then
            MessageBox.Show("排出事業者、加入者番号が未入力です。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Else
            ' Field 3 is the value passed to IsExistPref_, and the message calls it the issuer
            ' address. An empty value and a value without a prefecture each get their own message.
            sM0301 = CAsp.GetM01(CInt(dr("h_code")), 3)
            If sM0301 <> "" Then
                If IsExistPref_(sM0301) = False Then
                    MessageBox.Show("排出事業者住所に都道府県名が入力されていません。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Function
                End If
            Else
                MessageBox.Show("排出事業者住所が登録されていません。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Function
            End If


            sM0301 = CAsp.GetM02(CInt(dr("h_code")), CInt(dr("j_code")), 3)
            If sM0301 <> "" Then
                If IsExistPref_(sM0301) = False Then
                    MessageBox.Show("排出事業場住所に都道府県名が入力されていません。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Function
                End If
            Else
                MessageBox.Show("排出事業場住所が登録されていません。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Function
            End If

            ' Field 21 is the value whose absence earlier was reported as a missing subscriber
            ' number. The disposer's codes are passed through CSmsdb.NullToBlank before CInt, so
            ' null disposer codes still reach the lookup.
            Dim m0121 As String = CAsp.GetM01(CInt(dr("h_code")), 21)
            m0621 = CAsp.GetM06(CInt(CSmsdb.NullToBlank(dr("s_code"), 2)), CInt(CSmsdb.NullToBlank(dr("sj_code"), 2)), 21)
            ' The row is rejected as self-disposal only when the issuer and disposer have the same
            ' field-21 value and GetM06Jisya_ also returns True. Matching numbers alone do not
            ' reject it.
            If m0121 = m0621 AndAlso GetM06Jisya_(CInt(CSmsdb.NullToBlank(dr("s_code"), 2)), CInt(CSmsdb.NullToBlank(dr("sj_code"), 2))) = True Then
                MessageBox.Show("自己処分です、やり直してください。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf dr("m_date") Is Nothing OrElse IsDate(dr("M_DATE")) = False Then
                MessageBox.Show("交付日が未入力です。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf dr("shimei") Is Nothing OrElse dr("shimei").ToString = "" Then
                MessageBox.Show("交付担当者が未入力です。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf dr("kind_code") Is Nothing OrElse CInt(dr("kind_code")) = 0 Then
                MessageBox.Show("廃棄物種類・名称が未入力です。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf dr("quant") Is Nothing OrElse CDec(dr("quant")) = 0 Then
                MessageBox.Show("廃棄物数量が未入力です。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf dr("un_code") Is Nothing OrElse CInt(dr("un_code")) = 0 Then
                MessageBox.Show("廃棄物数量単位が未入力です。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf dr("fg_code") Is Nothing OrElse CInt(dr("fg_code")) = 0 Then
                MessageBox.Show("廃棄物荷姿が未入力です。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                ' When last_dis is "2", a disposer must be identifiable. The message appears only
                ' if the ss code pair is incomplete and the s_code/sj_code pair is also
                ' incomplete. Either complete pair is enough.
                If dr("last_dis") Is Nothing = False AndAlso dr("last_dis") = "2" Then
                    If (dr("ss_scode") Is Nothing OrElse CInt(dr("ss_scode")) = 0) _
                        OrElse (dr("ss_sjcode") Is Nothing OrElse CInt(dr("ss_sjcode")) = 0) Then
                        If (dr("s_code") Is Nothing OrElse CInt(CSmsdb.NullToBlank(dr("s_code"), 2)) = 0) _
                        OrElse (dr("sj_code") Is Nothing OrElse CInt(CSmsdb.NullToBlank(dr("sj_code"), 2)) = 0) Then
                            MessageBox.Show("処分受託者・処分場が未入力です。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            Exit Function
                        End If
                    End If
                End If

                If bFuture = False Then
                    ' Both dates are formatted as zero-padded yyyy/MM/dd, so comparing the strings
                    ' gives the same order as comparing the dates. This also ignores the time of
                    ' day. Setting bFuture to True skips this rule.
                    If CDate(dr("m_date")).ToString("yyyy/MM/dd") > Now.ToString("yyyy/MM/dd") Then
                        MessageBox.Show("交付日が未来日になっています。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Function
                    End If
                End If
                bRtn = True
            End If
        End If
        Return bRtn
    End Function
    ''' <summary>
    ''' Checks one transport section. The section's end date, person in charge, quantity and unit
    ''' are passed in as objects, so one routine serves sections 1 to 3. iKbn selects the section's
    ''' messages and its final_trader value.
    ''' </summary>
    Private Function EdiM03Check_(ByVal dr As DataRow, ByVal oTcd As Object, _
ByVal oTdate As Object, ByVal oTanto As Object, _
    ByVal oQuant As Object, ByVal oUncd As Object, ByVal iKbn As Integer, ByVal bFuture As Boolean) As Boolean
        Dim b As Boolean = False
        Dim sMsg1 As String = ""
        Dim sMsg2 As String = ""
        Dim sMsg3 As String = ""
        Dim sMsg4 As String = ""
        Dim sMsg5 As String = ""
        Dim sMsg6 As String = ""
        Dim iTrader As String = ""
        ' Sections 1, 2 and 3 map to final_trader values "2", "3" and "4". For any other iKbn the
        ' messages and iTrader stay empty, so the final-trader quantity rule matches only a blank
        ' final_trader.
        Select Case iKbn
            Case 1
                sMsg1 = "運搬終了日が未入力です。（区間１）"
                sMsg2 = "運搬担当者が未入力です。（区間１）"
                sMsg3 = "交付日以前の運搬終了日が入力されています。（区間１）"
                sMsg4 = "運搬終了日が未来日になっています。（区間１）"
                sMsg5 = "運搬数量が入力されていません。（区間１）" & vbCrLf & "未入力でも送信は可能です。"
                sMsg6 = "運搬受託者（区間１）、加入者番号が未入力です。"
                iTrader = "2"
            Case 2
                sMsg1 = "運搬終了日が未入力です。（区間２）"
                sMsg2 = "運搬担当者が未入力です。（区間２）"
                sMsg3 = "交付日以前の運搬終了日が入力されています。（区間２）"
                sMsg4 = "運搬終了日が未来日になっています。（区間２）"
                sMsg5 = "運搬数量が入力されていません。（区間２）" & vbCrLf & "未入力でも送信は可能です。"
                sMsg6 = "運搬受託者（区間２）、加入者番号が未入力です。"
                iTrader = "3"
            Case 3
                sMsg1 = "運搬終了日が未入力です。（区間３）"
                sMsg2 = "運搬担当者が未入力です。（区間３）"
                sMsg3 = "交付日以前の運搬終了日が入力されています。（区間３）"
                sMsg4 = "運搬終了日が未来日になっています。（区間３）"
                sMsg5 = "運搬数量が入力されていません。（区間３）" & vbCrLf & "未入力でも送信は可能です。"
                sMsg6 = "運搬受託者（区間３）、加入者番号が未入力です。"
                iTrader = "4"

        End Select
        ' The section is checked only if a carrier code is set and either its date or its person
        ' has a value. With no carrier, or with neither value, the function returns True without
        ' checking anything.
        If oTcd Is Nothing = False AndAlso oTcd <> 0 Then
            If oTdate Is Nothing = False OrElse oTanto Is Nothing = False Then
                If IsDBNull(oTdate) = False OrElse Convert.ToString(oTanto) <> "" Then
                    If CAsp.GetM03(CInt(oTcd), 21) = "" Then
                        MessageBox.Show(sMsg6, "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Function
                    ElseIf IsDate(oTdate) = False Then
                        MessageBox.Show(sMsg1, "確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Exit Function
                    ElseIf oTanto.ToString = "" Then
                        MessageBox.Show(sMsg2, "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Function
                    ElseIf oTdate.ToString < dr("M_DATE").ToString Then
                        MessageBox.Show(sMsg3, "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Function
                    ElseIf bFuture = False Then
                        If CDate(oTdate).ToString("yyyy/MM/dd") > Now.ToString("yyyy/MM/dd") Then
                            MessageBox.Show(sMsg4, "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Exit Function
                        End If
                    End If

                    ' Quantity is checked only when this section's carrier is the final trader.
                    ' Missing or non-positive quantity, or a missing unit, blocks the row only
                    ' when the carrier code equals CAsp.GetCnkaisya(1, 4). For any other carrier
                    ' the row passes with the quantity empty.
                    If dr("final_trader").ToString = iTrader Then
                        If IsDBNull(oQuant) OrElse IsDBNull(oUncd) OrElse CDec(oQuant) <= 0 OrElse CInt(oUncd) = 0 Then
                            If CInt(CAsp.GetCnkaisya(1, 4)) = CInt(oTcd.ToString) Then
                                MessageBox.Show(sMsg5, "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                Exit Function
                            End If
                        End If
                    End If

                End If
            End If
        End If
        b = True
        Return b
    End Function
    ''' <summary>
    ''' Checks the disposer in the same way a transport section is checked. It runs only when s_code
    ''' is non-zero and either s_date or s_tanto has a value. The disposer's field-21 value and its
    ''' field-3 address are checked before the date and person rules.
    ''' </summary>
    Private Function EdiM06Check1_(ByVal dr As DataRow, ByVal bFuture As Boolean) As Boolean
        Dim bRtn As Boolean = False
        Dim sM0301 As String = ""

        If dr("s_code") Is Nothing = False AndAlso CInt(CSmsdb.NullToBlank(dr("s_code"), 2)) <> 0 Then
            If dr("s_date") Is Nothing = False OrElse dr("s_tanto") Is Nothing = False Then
                If IsDBNull(dr("s_date")) = False OrElse dr("s_tanto").ToString <> "" Then
                    If CAsp.GetM06(CInt(dr("s_code")), CInt(CSmsdb.NullToBlank(dr("sj_code"), 2)), 21) = "" Then
                        MessageBox.Show("処分事業者、加入者番号が未入力です。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Function
                    Else
                        sM0301 = CAsp.GetM06(CInt(dr("s_code")), CInt(CSmsdb.NullToBlank(dr("sj_code"), 2)), 3)
                        If sM0301 <> "" Then
                            If IsExistPref_(sM0301) = False Then
                                MessageBox.Show("処分事業場住所に都道府県名が入力されていません。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                Exit Function
                            End If
                        Else
                            MessageBox.Show("処分事業場住所が登録されていません。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Exit Function
                        End If
                    End If

                    If IsDate(dr("s_date")) = False Then
                        MessageBox.Show("処分終了日が未入力です。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Exit Function
                    ElseIf dr("s_tanto").ToString = "" Then
                        MessageBox.Show("処分担当者が未入力です。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Function
                    ElseIf dr("s_date").ToString < dr("m_date").ToString Then
                        MessageBox.Show("交付日以前の処分終了日が入力されています。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Function
                    ElseIf bFuture = False Then
                        If CDate(dr("s_date")).ToString("yyyy/MM/dd") > Now.ToString("yyyy/MM/dd") Then
                            MessageBox.Show("処分終了日が未来日になっています。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Exit Function
                        End If

                    End If
                    ' A final_trader of "5" marks the disposer as the final trader. Missing
                    ' quantity or unit is then rejected only when s_code equals
                    ' CAsp.GetCnkaisya(1, 5).
                    If dr("final_trader").ToString = "5" Then
                        If IsDBNull(dr("s_quant")) OrElse IsDBNull(dr("s_un_code")) OrElse CDec(dr("s_quant")) <= 0 OrElse CInt(dr("s_un_code")) = 0 Then
                            If CInt(CAsp.GetCnkaisya(1, 5)) = CInt(dr("s_code")) Then
                                MessageBox.Show("処分数量が入力されていません。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                Exit Function
                            End If
                        End If
                    End If
                End If
            End If
        End If
        bRtn = True
        Return bRtn
    End Function
    ''' <summary>
    ''' Checks the final disposal, but only when ss_date holds a non-null value, so a row without
    ''' that date passes. Zero ss codes are accepted when ss_snote has text. Unlike the other
    ''' checks, the future-date rule here has no bFuture override.
    ''' </summary>
    Private Function EdiM06Check2_(ByVal dr As DataRow) As Boolean
        Dim bRtn As Boolean = False
        If dr("ss_date") Is Nothing = False AndAlso IsDBNull(dr("ss_date")) = False Then
            If dr("ss_scode") Is Nothing _
            OrElse (CInt(dr("ss_scode").ToString) = 0 AndAlso dr("ss_snote").ToString = "") Then
                MessageBox.Show("最終処分受託者が未入力です。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Function
            ElseIf dr("ss_sjcode") Is Nothing _
            OrElse (CInt(dr("ss_sjcode").ToString) = 0 AndAlso dr("ss_snote").ToString = "") Then
                MessageBox.Show("最終処分事業場が未入力です。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Function
            ElseIf IsDate(dr("ss_date").ToString) = False Then
                MessageBox.Show("最終処分終了日が未入力です。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Function
            ElseIf CDate(dr("ss_date")).ToString("yyyy/MM/dd") < CDate(dr("m_date")).ToString("yyyy/MM/dd") Then
                MessageBox.Show("交付日以前の最終処分終了日が入力されています。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Function
            ElseIf CDate(dr("ss_date")).ToString("yyyy/MM/dd") > Now.ToString("yyyy/MM/dd") Then
                MessageBox.Show("最終処分終了日が未来日になっています。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Function
            End If
        End If
        bRtn = True
        Return bRtn
    End Function
    ''' <summary>
    ''' Confirms that the waste kind and name, unit, packaging and first hazardous-substance code
    ''' each have a non-empty field 21 in their master tables. If any of the five columns is
    ''' Nothing, it returns False with no message.
    ''' </summary>
    Private Function EdiMasterCheck_(ByVal dr As DataRow) As Boolean
        Dim bRtn As Boolean = False
        If dr("kind_code") Is Nothing = False AndAlso dr("name_code") Is Nothing = False _
            AndAlso dr("fg_code") Is Nothing = False AndAlso dr("un_code") Is Nothing = False _
            AndAlso dr("yb_code1") Is Nothing = False Then

            If CAsp.GetM102(CInt(dr("kind_code")), CInt(dr("name_code")), 21) = "" Then
                MessageBox.Show("電子名称コードが未入力です。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Function
            ElseIf CAsp.GetM12(CInt(dr("un_code")), 21) = "" Then
                MessageBox.Show("電子単位コードが未入力です。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Function
            ElseIf CAsp.GetM11(CInt(dr("fg_code")), 21) = "" Then
                MessageBox.Show("電子荷姿コードが未入力です。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Function
            ElseIf CAsp.GetM17(CInt(dr("yb_code1")), 21) = "" Then
                MessageBox.Show("電子有害物質コードが未入力です。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Function
            End If
            bRtn = True
        End If
        Return bRtn
    End Function
    ''' <summary>
    ''' Returns True only when exactly one m06 row matches the disposer and site and its
    ''' jisha_shobun is 0. Zero rows or several rows give False. The Using block disposes the table
    ''' adapter after the lookup.
    ''' </summary>
    Private Function GetM06Jisya_(ByVal iScd As Integer, ByVal iJcd As Integer) As Boolean
        Dim dt06 As dsAspData.m06DataTable = Nothing
        Dim b As Boolean = False
        Using da06 As New dsAspDataTableAdapters.m06TableAdapter
            dt06 = da06.GetDataByKey(iScd, iJcd)


            Select Case dt06.Count
                Case 1
                    If dt06.Item(0).jisha_shobun = 0 Then
                        b = True
                    Else
                        b = False
                    End If
                Case Else
                    b = False
            End Select
        End Using
        Return b
    End Function

#End Region

#Region "その他 デストラクタ"


#End Region


End Class
