' Converts split fields of downloaded text lines into rows of the form's m_dtR18 and m_dtR02
' tables. Along the way it resolves raw codes into local codes and names, and it flags rows that
' cannot be resolved. SetdtR18_ builds one header row per line, runs a chain of CAsp lookups,
' picks a category, and sets ErrFlg, ErrKbn and WarnKbn. SetdtR02_ builds a detail row and, on
' error, marks the most recently added m_dtR18 row, so a header must be added before its details.
' Both methods read fixed positions of sLine, so the array must reach the highest index each one
' uses.
Partial Public Class frmWebDownload
    Inherits System.Windows.Forms.Form

#Region "定数定義"
#End Region

#Region "メンバー変数"
#End Region

#Region "行の設定"
    ''' <summary>
    ''' 行の設定(マニフェスト)
    ''' </summary>
    Private Sub SetdtR18_(ByVal sLine() As String)
        Dim objRow As dsSanpaiWEB.dtR18Row = Nothing
        Dim iHagre As Integer = 0
        Dim sHagre As String = ""
        ' Only slots 1 to 4 receive lookup results, and the same array is reused by every lookup
        ' below.
        Dim db() As Object = {"", "", "", "", ""}

        ' Fields 33 to 35 are joined as text before parsing, so "1", "2", "3" gives 123. A
        ' non-numeric piece makes TryParse store 0. The value is later formatted as four digits,
        ' so 123 becomes "0123".
        Integer.TryParse(sLine(33) & sLine(34) & sLine(35), iHagre)

        objRow = m_dtR18.NewdtR18Row
        objRow.LayoutNo = sLine(0)
        ' Each TryParse writes its result back into the column, or 0 when the text is empty or not
        ' a number, so bad numeric fields become zero instead of raising.
        Integer.TryParse(sLine(1), objRow.KinouNo)
        Decimal.TryParse(sLine(2), objRow.Mno)
        Integer.TryParse(sLine(3), objRow.ManiKbn)
        Integer.TryParse(sLine(4), objRow.Hagre)
        ' Date-like fields are kept as raw text with no parsing or checking.
        objRow.Mdate = sLine(5)
        Integer.TryParse(sLine(6), objRow.UnpanEndFlg)
        Integer.TryParse(sLine(7), objRow.SyobunEndFlg)
        Integer.TryParse(sLine(8), objRow.SaisyuEndFlg)
        objRow.KakinDay = sLine(9)
        objRow.TourokuDay = sLine(10)
        objRow.UnpanEndDay = sLine(11)
        objRow.SaisyuEndDay = sLine(12)
        objRow.YoyakuEndDay = sLine(13)
        Integer.TryParse(sLine(14), objRow.SyobunEndKbn)
        objRow.Hedino = sLine(15)
        objRow.Hname = sLine(16)
        objRow.Hyno = sLine(17)
        objRow.Hadr1 = sLine(18)
        objRow.Hadr2 = sLine(19)
        objRow.Hadr3 = sLine(20)
        objRow.Hadr4 = sLine(21)
        objRow.Htel = sLine(22)
        objRow.Hfax = sLine(23)
        objRow.Jname = sLine(24)
        objRow.Jyno = sLine(25)
        objRow.Jadr1 = sLine(26)
        objRow.Jadr2 = sLine(27)
        objRow.Jadr3 = sLine(28)
        objRow.Jadr4 = sLine(29)
        objRow.Jtel = sLine(30)
        objRow.Touroku = sLine(31)
        objRow.Hikiwata = sLine(32)
        Integer.TryParse(sLine(33), objRow.Lkind)
        Integer.TryParse(sLine(34), objRow.Mkind)
        Integer.TryParse(sLine(35), objRow.Skind)
        Integer.TryParse(sLine(36), objRow.Tkind)
        objRow.BunName = sLine(37)
        objRow.KindName = sLine(38)
        objRow.NameName = sLine(39)
        Decimal.TryParse(sLine(40), objRow.Quant)
        Integer.TryParse(sLine(41), objRow.UnCode)
        Integer.TryParse(sLine(42), objRow.KakuCode)
        Decimal.TryParse(sLine(43), objRow.KakuQuant)
        Integer.TryParse(sLine(44), objRow.KakuUncd)
        Integer.TryParse(sLine(45), objRow.FgCode)
        objRow.FgName = sLine(46)
        Integer.TryParse(sLine(47), objRow.FgQuant)
        objRow.SJedino = sLine(48)
        objRow.SJname = sLine(49)
        objRow.SJyno = sLine(50)
        objRow.SJadr1 = sLine(51)
        objRow.SJadr2 = sLine(52)
        objRow.SJadr3 = sLine(53)
        objRow.SJadr4 = sLine(54)
        objRow.SJtel = sLine(55)
        objRow.SJfax = sLine(56)
        Integer.TryParse(sLine(57), objRow.SJlno)
        objRow.SJ2edino = sLine(58)
        objRow.SJ2name = sLine(59)
        objRow.SJ2yno = sLine(60)
        objRow.SJ2adr1 = sLine(61)
        objRow.SJ2adr2 = sLine(62)
        objRow.SJ2adr3 = sLine(63)
        objRow.SJ2adr4 = sLine(64)
        objRow.SJ2tel = sLine(65)
        objRow.SJ2fax = sLine(66)
        Integer.TryParse(sLine(67), objRow.SJ2lno)
        Integer.TryParse(sLine(68), objRow.ShCode)
        objRow.ShName = sLine(69)
        Integer.TryParse(sLine(70), objRow.Sagre)
        objRow.Sdate = sLine(71)
        objRow.Ldate = sLine(72)
        Decimal.TryParse(sLine(73), objRow.Squant)
        Integer.TryParse(sLine(74), objRow.Suncode)
        objRow.Sunpan = sLine(75)
        objRow.Ssyaryou = sLine(76)
        objRow.Shoukoku = sLine(77)
        objRow.Stanto = sLine(78)
        objRow.ShoukokuDay = sLine(79)
        objRow.Smemo = sLine(80)
        Integer.TryParse(sLine(81), objRow.YoyakuKengen)
        Integer.TryParse(sLine(82), objRow.SaisyuKisai)
        Integer.TryParse(sLine(83), objRow.TyukanKanri)
        objRow.SSdate = sLine(84)
        objRow.SaisyuDay = sLine(85)
        objRow.SyuseiDay = sLine(86)
        Integer.TryParse(sLine(87), objRow.DeleteFlg)
        objRow.DeleteDay = sLine(88)
        objRow.LastDay = sLine(89)
        Integer.TryParse(sLine(90), objRow.R02cnt)
        Integer.TryParse(sLine(91), objRow.R19cnt)
        Integer.TryParse(sLine(92), objRow.R04cnt)
        Integer.TryParse(sLine(93), objRow.R13cnt)
        Integer.TryParse(sLine(94), objRow.R05cnt)
        Integer.TryParse(sLine(95), objRow.R06cnt)
        Integer.TryParse(sLine(96), objRow.R08cnt)
        Integer.TryParse(sLine(97), objRow.ErrCnt)
        Integer.TryParse(sLine(98), objRow.web_KeyNum)
        Integer.TryParse(sLine(99), objRow.web_KindCode)
        Integer.TryParse(sLine(100), objRow.web_NameCode)
        Integer.TryParse(sLine(101), objRow.web_FgCode)
        Integer.TryParse(sLine(102), objRow.web_UnCode)
        Integer.TryParse(sLine(103), objRow.web_CoCode)
        Integer.TryParse(sLine(104), objRow.web_ShCode)
        Integer.TryParse(sLine(105), objRow.web_Ukbn)
        Integer.TryParse(sLine(106), objRow.web_sUnCode)

        ' Address pieces 26 to 29 are joined into one string and passed with fields 15 and 24. The
        ' four result slots are then read as db_Hcode, db_Hname, db_Jcode and db_Jname.
        sHagre = sLine(26) & sLine(27) & sLine(28) & sLine(29)
        CAsp.JwnetM01ToCodeOrName(sLine(15), sLine(24), sHagre, db(1), db(2), db(3), db(4))
        Integer.TryParse(db(1).ToString, objRow.db_Hcode)
        objRow.db_Hname = db(2).ToString
        Integer.TryParse(db(3).ToString, objRow.db_Jcode)
        objRow.db_Jname = db(4).ToString

        ' Same joining as above for pieces 51 to 54, paired with fields 48 and 49, filling
        ' db_Scode, db_Sname, db_SJcode and db_SJname.
        sHagre = sLine(51) & sLine(52) & sLine(53) & sLine(54)
        CAsp.JwnetM06ToCodeOrName(sLine(48), sLine(49), sHagre, db(1), db(2), db(3), db(4), Nothing)
        Integer.TryParse(db(1).ToString, objRow.db_Scode)
        objRow.db_Sname = db(2).ToString
        Integer.TryParse(db(3).ToString, objRow.db_SJcode)
        objRow.db_SJname = db(4).ToString

        ' The numeric codes in fields 99 and 100 are used when both parse. Otherwise 0, 0 is
        ' passed and only the four-digit iHagre string carries information.
        If IsNumeric(sLine(99)) _
            AndAlso IsNumeric(sLine(100)) Then
            CAsp.JwnetM102ToName(CInt(sLine(99)), CInt(sLine(100)), iHagre.ToString("0000") _
                                , db(1), db(2), db(3), db(4))
        Else
            CAsp.JwnetM102ToName(0, 0, iHagre.ToString("0000"), db(1), db(2), db(3), db(4))
        End If

        Integer.TryParse(db(1).ToString, objRow.db_KindCode)
        objRow.db_KindName = db(2).ToString
        Integer.TryParse(db(3).ToString, objRow.db_NameCode)
        objRow.db_NameName = db(4).ToString

        ' When field 41 is not numeric the slots are blanked rather than left holding the previous
        ' lookup's results, so TryParse gives 0 and the name is empty. The same pattern is used
        ' for fields 68 and 74, and for field 2 in SetdtR02_.
        If IsNumeric(sLine(102)) _
            AndAlso IsNumeric(sLine(41)) Then
            CAsp.JwnetM12ToName(CInt(sLine(102)), CInt(sLine(41)), db(1), db(2))
        ElseIf IsNumeric(sLine(41)) Then
            CAsp.JwnetM12ToName(0, CInt(sLine(41)), db(1), db(2))
        Else
            db(1) = ""
            db(2) = ""
        End If
        Integer.TryParse(db(1).ToString, objRow.db_UnCode)
        objRow.db_UnName = db(2).ToString

        ' Unlike the neighbouring lookups this one always runs, passing field 45 as text even when
        ' field 101 is not numeric.
        If IsNumeric(sLine(101)) Then
            CAsp.JwnetM11ToName(CInt(sLine(101)), sLine(45), db(1), db(2))
        Else
            CAsp.JwnetM11ToName(0, sLine(45), db(1), db(2))
        End If
        Integer.TryParse(db(1).ToString, objRow.db_FgCode)
        objRow.db_FgName = db(2).ToString

        If IsNumeric(sLine(103)) _
            AndAlso IsNumeric(sLine(104)) _
                AndAlso IsNumeric(sLine(68)) Then
            CAsp.JwnetM131ToName(CInt(sLine(103)), CInt(sLine(104)), CInt(sLine(68)), db(1), db(2), db(3), db(4))
        ElseIf IsNumeric(sLine(68)) Then
            CAsp.JwnetM131ToName(0, 0, CInt(sLine(68)), db(1), db(2), db(3), db(4))
        Else
            db(1) = ""
            db(2) = ""
            db(3) = ""
            db(4) = ""
        End If
        Integer.TryParse(db(1).ToString, objRow.db_CoCode)
        objRow.db_CoName = db(2).ToString
        Integer.TryParse(db(3).ToString, objRow.db_ShCode)
        objRow.db_ShName = db(4).ToString
        ' Index 0 leaves the looked-up contractor codes as they are. The other entries act only
        ' when either code is still 0, except the Case Else branch, which clears them.
        If cmbAutoSh.SelectedIndex > 0 Then
            Select Case CInt(cmbAutoSh.SelectedItem.Value)
                Case 1 '契約基準
                    ' SetMkindbyM102 is given the kind and name codes along with db_CoCode and
                    ' db_ShCode. Both names are then re-read from GetM13 and GetM131 for the codes
                    ' as they stand after the call.
                    If (objRow.db_CoCode = 0 OrElse objRow.db_ShCode = 0) AndAlso objRow.db_KindCode > 0 Then
                        Dim smc As New clsManiCommon_Ex(m_iWeb)
                        Call smc.SetMkindbyM102(0, False, objRow.db_KindCode, objRow.db_NameCode, objRow.db_CoCode,
                                                   objRow.db_ShCode, 0)
                        objRow.db_CoName = CAsp.GetM13(objRow.db_CoCode, 1)
                        objRow.db_ShName = CAsp.GetM131(objRow.db_CoCode, objRow.db_ShCode, 1)
                    End If
                Case 2 '排出場所基準
                    If (objRow.db_CoCode = 0 OrElse objRow.db_ShCode = 0) AndAlso objRow.db_Scode > 0 Then
                        ' The codes come from items 31 and 32 of the GetM06 record found by
                        ' db_Scode and db_SJcode, and a non-numeric result parses to 0.
                        Integer.TryParse(CAsp.GetM06(objRow.db_Scode, objRow.db_SJcode, 31), objRow.db_CoCode)
                        Integer.TryParse(CAsp.GetM06(objRow.db_Scode, objRow.db_SJcode, 32), objRow.db_ShCode)
                        objRow.db_CoName = CAsp.GetM13(objRow.db_CoCode, 1)
                        objRow.db_ShName = CAsp.GetM131(objRow.db_CoCode, objRow.db_ShCode, 1)
                    End If
                Case Else
                    ' Clearing db_ShCode here makes the error chain below set ErrFlg for this row.
                    objRow.db_CoCode = 0
                    objRow.db_CoName = ""
                    objRow.db_ShCode = 0
                    objRow.db_ShName = ""
            End Select
        End If
        ' db_Slno always starts at zero for a new header row.
        objRow.db_Slno = Decimal.Zero

        If IsNumeric(sLine(106)) _
            AndAlso IsNumeric(sLine(74)) Then
            CAsp.JwnetM12ToName(CInt(sLine(106)), CInt(sLine(74)), db(1), db(2))
        ElseIf IsNumeric(sLine(74)) Then
            CAsp.JwnetM12ToName(0, CInt(sLine(74)), db(1), db(2))
        Else
            db(1) = ""
            db(2) = ""
        End If
        Integer.TryParse(db(1).ToString, objRow.db_sUnCode)
        objRow.db_sUnName = db(2).ToString

        ' The category is taken first from item 10 of GetMsdata for the key in field 98. A blank
        ' or non-numeric key skips this step.
        If sLine(98).Length > 0 Then
            If IsNumeric(sLine(98)) Then
                Short.TryParse(CAsp.GetMsdata(CInt(sLine(98)), 10), objRow.db_ManiKbn)
            End If
        End If

        ' Fallback: exactly one RALBETO_CODE row for id 1013 and iHagre gives 3. Otherwise R19cnt
        ' above 1 gives 2, and anything else gives 1. For example, no matching code row with
        ' R19cnt 3 gives 2. Two matching code rows also fall through to the R19cnt test.
        If objRow.db_ManiKbn = 0 Then
            Dim objDta As dsAspData.RALBETO_CODEDataTable = Nothing
            Using da As New dsAspDataTableAdapters.RALBETO_CODETableAdapter
                objDta = da.GetDataByIdNo(1013, iHagre)
            End Using
            If objDta.Count = 1 Then
                objRow.db_ManiKbn = 3
            Else
                If objRow.R19cnt > 1 Then
                    objRow.db_ManiKbn = 2
                Else
                    objRow.db_ManiKbn = 1
                End If
            End If
        End If
        ' Categories 1 and 2 reload cmbKind from list 1 and category 3 from list 2. If db_KindCode
        ' is not among the combo's values, the kind and name are cleared, so a kind invalid for
        ' the category counts as unresolved.
        Select Case objRow.db_ManiKbn
            Case 1
                objRow.db_ManiKbnName = "直行"
                Call CCmbAsp.m10_Inner_m101(cmbKind, 1)
                If cmbKind.FindStringExact(objRow.db_KindCode.ToString, -1, GrapeCity.Win.Input.TargetMember.Value) = -1 Then
                    ' Assigning Nothing to an integer column stores 0, which the error chain below
                    ' treats as missing.
                    objRow.db_KindCode = Nothing
                    objRow.db_KindName = ""
                    objRow.db_NameCode = Nothing
                    objRow.db_NameName = ""
                End If
            Case 2
                objRow.db_ManiKbnName = "積替"
                Call CCmbAsp.m10_Inner_m101(cmbKind, 1)
                If cmbKind.FindStringExact(objRow.db_KindCode.ToString, -1, GrapeCity.Win.Input.TargetMember.Value) = -1 Then
                    objRow.db_KindCode = Nothing
                    objRow.db_KindName = ""
                    objRow.db_NameCode = Nothing
                    objRow.db_NameName = ""
                End If
            Case 3
                objRow.db_ManiKbnName = "建設"
                Call CCmbAsp.m10_Inner_m101(cmbKind, 2)
                If cmbKind.FindStringExact(objRow.db_KindCode.ToString, -1, GrapeCity.Win.Input.TargetMember.Value) = -1 Then
                    objRow.db_KindCode = Nothing
                    objRow.db_KindName = ""
                    objRow.db_NameCode = Nothing
                    objRow.db_NameName = ""
                End If
            Case Else
                objRow.db_ManiKbnName = ""
                objRow.db_KindCode = Nothing
        End Select

        ' The checks run in order and stop at the first hit, so ErrFlg is set when any listed code
        ' is 0. The db_sUnCode check applies only when the row carries a nonzero Suncode.
        If objRow.db_Hcode = 0 Then
            objRow.ErrFlg = True
        ElseIf objRow.db_Jcode = 0 Then
            objRow.ErrFlg = True
        ElseIf objRow.db_Scode = 0 Then
            objRow.ErrFlg = True
        ElseIf objRow.db_SJcode = 0 Then
            objRow.ErrFlg = True
        ElseIf objRow.db_KindCode = 0 Then
            objRow.ErrFlg = True
        ElseIf objRow.db_UnCode = 0 Then
            objRow.ErrFlg = True
        ElseIf objRow.db_FgCode = 0 Then
            objRow.ErrFlg = True
        ElseIf objRow.db_ShCode = 0 Then
            objRow.ErrFlg = True
        ElseIf objRow.Suncode > 0 AndAlso objRow.db_sUnCode = 0 Then
            objRow.ErrFlg = True
        ElseIf objRow.db_ManiKbn = 0 Then
            objRow.ErrFlg = True
        Else
            objRow.ErrFlg = False
        End If

        ' A row with DeleteFlg 1 has its error turned into warning bit 1, so it ends up with
        ' ErrFlg False and no error bit.
        If objRow.DeleteFlg = 1 AndAlso objRow.ErrFlg Then
            objRow.ErrFlg = False
            objRow.WarnKbn = objRow.WarnKbn Or 1
        End If
        If objRow.ErrFlg Then
            ' Bit 1 is ORed in so that any other bits already in ErrKbn are kept.
            objRow.ErrKbn = objRow.ErrKbn Or 1
        End If

        ' The row is added last, so the SetdtR02_ calls that follow find it as the final m_dtR18
        ' row.
        m_dtR18.Rows.Add(objRow)
    End Sub

    ''' <summary>
    ''' 行の設定(マニ明細)
    ''' </summary>
    Private Sub SetdtR02_(ByVal sLine() As String _
                            , ByVal dcMno As Decimal)
        Dim objRow As dsSanpaiWEB.dtR02Row = Nothing
        Dim db() As Object = {"", "", ""}

        objRow = m_dtR02.NewdtR02Row
        objRow.LayoutNo = sLine(0)
        Integer.TryParse(sLine(1), objRow.KinouNo)
        Integer.TryParse(sLine(2), objRow.YbCode)
        objRow.ybName = sLine(3)
        Integer.TryParse(sLine(4), objRow.ErrCnt)
        Integer.TryParse(sLine(5), objRow.web_KeyNum)
        ' A positive dcMno from the caller overrides field 6. Otherwise field 6 is used when it is
        ' a positive number, and 0 in every other case.
        If dcMno > 0 Then
            objRow.web_Mno = dcMno
        Else
            If IsNumeric(sLine(6)) AndAlso CDec(sLine(6)) > 0 Then
                objRow.web_Mno = CDec(sLine(6))
            Else
                objRow.web_Mno = 0
            End If
        End If
        Integer.TryParse(sLine(7), objRow.web_YbCode)

        ' The code in field 7 is preferred when both fields parse. Otherwise 0 is passed with
        ' field 2, and a non-numeric field 2 blanks the results.
        If IsNumeric(sLine(7)) AndAlso IsNumeric(sLine(2)) Then
            CAsp.JwnetM17ToName(CInt(sLine(7)), CInt(sLine(2)), db(1), db(2))
        ElseIf IsNumeric(sLine(2)) Then
            CAsp.JwnetM17ToName(0, CInt(sLine(2)), db(1), db(2))
        Else
            db(1) = ""
            db(2) = ""
        End If
        Integer.TryParse(db(1).ToString, objRow.db_YbCode)
        objRow.db_YbName = db(2).ToString

        If objRow.db_YbCode = 0 Then
            objRow.ErrFlg = True
        ElseIf m_dtR02.Select("web_Mno = " & objRow.web_Mno.ToString).Length > 0 Then
            objRow.ErrFlg = True
        Else
            objRow.ErrFlg = False
        End If

        If objRow.ErrFlg Then
            ' This requires at least one m_dtR18 row. The error goes to the last header added, as
            ' a warning when that header has DeleteFlg 1, mirroring the rule in SetdtR18_.
            If m_dtR18.Item(m_dtR18.Count - 1).DeleteFlg = 1 Then
                Call SetdtR18WarnOn_(m_dtR18.Count - 1, WEBDOWN_ERR_R02)
            Else
                Call SetdtR18ErrOn_(m_dtR18.Count - 1, WEBDOWN_ERR_R02)
            End If
        End If

        ' The detail row is added even when flagged, so its error stays visible alongside the
        ' header's error or warning.
        m_dtR02.Rows.Add(objRow)
    End Sub
#End Region

End Class
