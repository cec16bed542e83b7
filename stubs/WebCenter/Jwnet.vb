' Stand-in for JWNET behind the vendor's web centre: answers the request files that
' Cls_WebData.WriteJwnetTrans/WriteJwnetAgre/WriteJwnetInfo write (Shift-JIS, quoted CSV: HD1,
' then per subscriber HD2 and D33/D34(+D25)/D23/D15 records) with the reply file that
' frmWebDownload.ReadJwnetFile_ and Cls_WebData.ReadJwnetFile read (HR1, HR2, R18 with its detail
' records, R24, R15, E01), computed from the registry in center.json.
Imports System.Text

Public Module Jwnet

    ''' <summary>The fields of an R18 record, in the order frmWebDownload.SetdtR18_ reads them.</summary>
    Public ReadOnly R18_FIELDS As String() = {
        "LayoutNo", "KinouNo", "Mno", "ManiKbn", "Hagre", "Mdate", "UnpanEndFlg", "SyobunEndFlg", "SaisyuEndFlg", "KakinDay",
        "TourokuDay", "UnpanEndDay", "SaisyuEndDay", "YoyakuEndDay", "SyobunEndKbn", "Hedino", "Hname", "Hyno", "Hadr1", "Hadr2",
        "Hadr3", "Hadr4", "Htel", "Hfax", "Jname", "Jyno", "Jadr1", "Jadr2", "Jadr3", "Jadr4",
        "Jtel", "Touroku", "Hikiwata", "Lkind", "Mkind", "Skind", "Tkind", "BunName", "KindName", "NameName",
        "Quant", "UnCode", "KakuCode", "KakuQuant", "KakuUncd", "FgCode", "FgName", "FgQuant", "SJedino", "SJname",
        "SJyno", "SJadr1", "SJadr2", "SJadr3", "SJadr4", "SJtel", "SJfax", "SJlno", "SJ2edino", "SJ2name",
        "SJ2yno", "SJ2adr1", "SJ2adr2", "SJ2adr3", "SJ2adr4", "SJ2tel", "SJ2fax", "SJ2lno", "ShCode", "ShName",
        "Sagre", "Sdate", "Ldate", "Squant", "Suncode", "Sunpan", "Ssyaryou", "Shoukoku", "Stanto", "ShoukokuDay",
        "Smemo", "YoyakuKengen", "SaisyuKisai", "TyukanKanri", "SSdate", "SaisyuDay", "SyuseiDay", "DeleteFlg", "DeleteDay", "LastDay",
        "R02cnt", "R19cnt", "R04cnt", "R13cnt", "R05cnt", "R06cnt", "R08cnt", "ErrCnt", "web_KeyNum", "web_KindCode",
        "web_NameCode", "web_FgCode", "web_UnCode", "web_CoCode", "web_ShCode", "web_Ukbn", "web_sUnCode"}

    Private ReadOnly DETAIL_COUNT As String() = {"R02", "R19", "R04", "R13", "R05", "R06", "R08"}

    Private Function Q(s As String) As String
        Return """" & If(s, "").Replace("""", "").Replace(",", " ") & """"
    End Function

    Private Function Line(ParamArray s As String()) As String
        Return String.Join(",", s.Select(Function(x) Q(x)))
    End Function

    Private Function F(s As String(), i As Integer) As String
        If i < s.Length Then Return s(i).Trim
        Return ""
    End Function

    ''' <summary>Answers one request file. Lines are split on commas and the quotes dropped, as the code writes them.</summary>
    Public Function Process(sText As String) As String
        Dim oReq As New List(Of String())
        For Each sLine As String In sText.Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            oReq.Add(sLine.Split(","c).Select(Function(x) x.Replace("""", "")).ToArray)
        Next
        Dim dtNow As DateTime = Store.JapanNow()
        Dim oOut As New List(Of String)
        Dim sUnix As String = ""

        If oReq.Count = 0 OrElse F(oReq(0), 0).ToUpper <> "HD1" Then
            ' No connection header: the whole request is refused.
            oOut.Add(Line("HR1", "0001", "", "", "", "", "0", dtNow.ToString("yyyyMMdd"), dtNow.ToString("HHmmss"), "1"))
            oOut.Add(Line("E01", "0001", "EE01001"))
            Return String.Join(vbCrLf, oOut) & vbCrLf
        End If
        sUnix = F(oReq(0), 2)

        ' Blocks: each HD2 and the records after it.
        Dim oBlocks As New List(Of List(Of String()))
        For i As Integer = 1 To oReq.Count - 1
            If F(oReq(i), 0).ToUpper = "HD2" OrElse oBlocks.Count = 0 Then oBlocks.Add(New List(Of String()))
            oBlocks(oBlocks.Count - 1).Add(oReq(i))
        Next

        Dim oBody As New List(Of String)
        For Each oBlock As List(Of String()) In oBlocks
            DoBlock_(oBlock, dtNow, oBody)
        Next
        oOut.Add(Line("HR1", "0001", sUnix, "", "", "", oBlocks.Count.ToString, dtNow.ToString("yyyyMMdd"), dtNow.ToString("HHmmss"), "3"))
        oOut.AddRange(oBody)
        Return String.Join(vbCrLf, oOut) & vbCrLf
    End Function

    Private Sub DoBlock_(oBlock As List(Of String()), dtNow As DateTime, oOut As List(Of String))
        Dim oHd2 As String() = oBlock(0)
        If F(oHd2, 0).ToUpper <> "HD2" Then
            oOut.Add(Line("HR2", "0002", "", "0", "", "1"))
            oOut.Add(Line("E01", "0002", "EE02001"))
            Return
        End If
        Dim sEdi As String = F(oHd2, 2)
        Dim oSub As Subscriber = Store.State.subscribers.Find(Function(s) s.edi_no = sEdi)
        If oSub Is Nothing OrElse sEdi = "" Then
            oOut.Add(Line("HR2", "0002", sEdi, "0", "", "1"))
            oOut.Add(Line("E01", "0002", "EE02001"))       '加入者番号なし
            Return
        End If
        If oSub.pass <> F(oHd2, 3) Then
            oOut.Add(Line("HR2", "0002", sEdi, "0", "", "1"))
            oOut.Add(Line("E01", "0002", "EE02002"))       'パスワード不一致
            Return
        End If

        Dim oRec As New List(Of String)
        Dim i As Integer = 1
        While i < oBlock.Count
            Dim r As String() = oBlock(i)
            Select Case F(r, 0).ToUpper
                Case "D33", "D34"
                    ' D25 lines after a D33 carry the manifest numbers of a list request.
                    Dim oList As New List(Of String)
                    While i + 1 < oBlock.Count AndAlso F(oBlock(i + 1), 0).ToUpper = "D25"
                        i += 1
                        oList.Add(F(oBlock(i), 2))
                    End While
                    DoDownload_(sEdi, r, oList, oRec)
                Case "D23"
                    DoNotice_(sEdi, r, oRec)
                Case "D15"
                    DoAgree_(sEdi, r, dtNow, oRec)
                Case Else
                    oRec.Add(Line("E01", F(r, 1), "EE01002"))
            End Select
            i += 1
        End While
        oOut.Add(Line("HR2", "0002", sEdi, oRec.Count.ToString, "", "0"))
        oOut.AddRange(oRec)
    End Sub

    ''' <summary>D33 (by number range, iComp 2, or by D25 list, iComp 1) and D34 (by date range; iComp 1 hand-over, 2 registration, 3 last update, 4 charge).</summary>
    Private Sub DoDownload_(sEdi As String, r As String(), oList As List(Of String), oOut As List(Of String))
        Dim sFno As String = F(r, 1)
        Dim sComp As String = F(r, 2)
        Dim sFrom As String = F(r, 3)
        Dim sTo As String = F(r, 4)
        Dim oHit As New List(Of JwManifest)

        For Each m As JwManifest In Store.State.manifests
            If m.h_edi <> sEdi AndAlso m.s_edi <> sEdi AndAlso Not m.t_edi.Contains(sEdi) Then Continue For
            Dim bOk As Boolean = False
            If F(r, 0).ToUpper = "D33" Then
                If sComp = "1" Then
                    bOk = oList.Exists(Function(x) NumEq_(x, m.mno))
                Else
                    bOk = NumIn_(m.mno, sFrom, sTo)
                End If
            Else
                Dim sDate As String
                Select Case sComp
                    Case "1" : sDate = m.m_date
                    Case "3" : sDate = m.upd_date
                    Case Else : sDate = m.reg_date
                End Select
                bOk = sDate <> "" AndAlso sDate >= sFrom AndAlso (sTo = "" OrElse sDate <= sTo)
            End If
            If bOk Then oHit.Add(m)
        Next

        If oHit.Count = 0 Then
            oOut.Add(Line("E01", sFno, "EB50005"))        '該当データなし
            Return
        End If
        For Each m As JwManifest In oHit.OrderBy(Function(x) Decimal.Parse(x.mno))
            oOut.Add(R18Line_(m, sFno))
            For Each oDet As List(Of String) In m.details
                Dim oFld As New List(Of String)(oDet)
                If oFld.Count > 2 Then oFld(1) = sFno
                oOut.Add(Line(oFld.ToArray))
            Next
        Next
    End Sub

    Private Function NumEq_(a As String, b As String) As Boolean
        Dim x, y As Decimal
        Return Decimal.TryParse(a, x) AndAlso Decimal.TryParse(b, y) AndAlso x = y
    End Function

    Private Function NumIn_(s As String, sFrom As String, sTo As String) As Boolean
        Dim x, a, b As Decimal
        If Not Decimal.TryParse(s, x) OrElse Not Decimal.TryParse(sFrom, a) Then Return False
        If Not Decimal.TryParse(sTo, b) Then b = a
        Return x >= a AndAlso x <= b
    End Function

    Private Function R18Line_(m As JwManifest, sFno As String) As String
        Dim oV(R18_FIELDS.Length - 1) As String
        Dim oMap As New Dictionary(Of String, String)(m.r18, StringComparer.OrdinalIgnoreCase)
        For i As Integer = 0 To R18_FIELDS.Length - 1
            oV(i) = Store.V(oMap, R18_FIELDS(i))
        Next
        oV(0) = "R18"
        oV(1) = sFno
        oV(2) = m.mno
        oV(5) = m.m_date
        oV(10) = m.reg_date
        oV(15) = m.h_edi
        oV(48) = m.s_edi
        oV(87) = m.deleted.ToString
        oV(89) = m.upd_date
        For k As Integer = 0 To DETAIL_COUNT.Length - 1
            Dim sKind As String = DETAIL_COUNT(k)
            oV(90 + k) = m.details.LongCount(Function(d) d.Count > 0 AndAlso d(0) = sKind).ToString
        Next
        oV(97) = "0"
        Return Line(oV)
    End Function

    ''' <summary>D23: info 1 = with notices already read, 2 = without; kind 1 important, 2 information, 3 all; notice dates yyyyMMdd.</summary>
    Private Sub DoNotice_(sEdi As String, r As String(), oOut As List(Of String))
        Dim sInfo As String = F(r, 2)
        Dim sKind As String = F(r, 3)
        Dim sFrom As String = F(r, 4)
        Dim sTo As String = F(r, 5)
        Dim iCnt As Integer = 0
        For Each n As JwNotice In Store.State.notices.OrderBy(Function(x) x.note_no)
            If n.edi_no <> sEdi Then Continue For
            If sInfo = "2" AndAlso n.viewed Then Continue For
            If (sKind = "1" OrElse sKind = "2") AndAlso n.kind.ToString <> sKind Then Continue For
            If sFrom <> "" AndAlso n.note_date < sFrom Then Continue For
            If sTo <> "" AndAlso n.note_date > sTo Then Continue For
            oOut.Add(Line("R24", "3000", n.note_no.ToString, n.note_cd.ToString, n.kind.ToString, n.note_date, n.note_time, n.mno,
                          n.connect1, n.connect2, n.connect3, n.m_date, n.j_name, n.close_date, n.kukan.ToString, n.memo, "0"))
            n.viewed = True
            iCnt += 1
        Next
        If iCnt = 0 Then oOut.Add(Line("E01", "3000", "EB50005"))
        Store.Save()
    End Sub

    ''' <summary>D15: approve (1) or reject (2) the open request notice of this subscriber for the manifest.</summary>
    Private Sub DoAgree_(sEdi As String, r As String(), dtNow As DateTime, oOut As List(Of String))
        Dim sFno As String = F(r, 1)
        Dim sMno As String = F(r, 2)
        Dim sKukan As String = F(r, 3)
        Dim sAgr As String = F(r, 4)
        Dim oCodes As Integer()
        Select Case sFno
            Case "1200" : oCodes = {110, 113, 118, 121}
            Case "0701" : oCodes = {203, 206}
            Case "0702" : oCodes = {303, 306}
            Case Else : oCodes = {}
        End Select
        Dim n As JwNotice = Store.State.notices.Find(Function(x) x.edi_no = sEdi AndAlso NumEq_(x.mno, sMno) AndAlso oCodes.Contains(x.note_cd) AndAlso
                                                        (sKukan = "" OrElse x.kukan.ToString = sKukan))
        Dim sErr As String = ""
        If sAgr <> "1" AndAlso sAgr <> "2" Then
            sErr = "EB07001"
        ElseIf n Is Nothing Then
            sErr = "EB50005"
        ElseIf n.answer <> 0 Then
            sErr = "EB07022"                                 'すでに承認されています
        Else
            n.answer = CInt(sAgr)
            Dim m As JwManifest = Store.State.manifests.Find(Function(x) NumEq_(x.mno, sMno))
            If m IsNot Nothing Then
                m.upd_date = dtNow.ToString("yyyyMMdd")
                ' The asker learns the answer: the request code + 1 (done) or + 2 (refused), sent to the
                ' carriers (110, 113) or the disposer (118, 121) of a discharger's answer, else to the discharger.
                Dim iX As Integer = (n.note_cd Mod 100) + If(sAgr = "1", 1, 2)
                Dim oTo As New List(Of Tuple(Of String, Integer))
                Select Case n.note_cd
                    Case 110, 113 : oTo.AddRange(m.t_edi.Distinct.Select(Function(t) Tuple.Create(t, 200 + iX)))
                    Case 118, 121 : oTo.Add(Tuple.Create(m.s_edi, 300 + iX))
                    Case Else : oTo.Add(Tuple.Create(m.h_edi, 100 + iX))
                End Select
                For Each t In oTo
                    Store.State.notices.Add(New JwNotice With {.note_no = Store.State.next_note_no, .edi_no = t.Item1, .note_cd = t.Item2, .kind = 2,
                        .note_date = dtNow.ToString("yyyyMMdd"), .note_time = dtNow.ToString("HHmmss"), .mno = m.mno, .m_date = m.m_date,
                        .j_name = Store.V(m.r18, "Jname"), .kukan = n.kukan})
                    Store.State.next_note_no += 1
                Next
            End If
            Store.Save()
        End If
        oOut.Add(Line("R15", sFno, sMno, sKukan, sAgr, If(sErr = "", "0", "1")))
        If sErr <> "" Then oOut.Add(Line("E01", sFno, sErr))
    End Sub

    ''' <summary>
    ''' Registers in JWNET the manifest a member holds at the centre (table 24 row, its table 37
    ''' transport rows, the parties from tables 1, 2, 3 and 8). Returns "" or the JWNET error code.
    ''' </summary>
    Public Function RegisterFromMember(iId As Integer, iKey As Integer, ByRef sMno As String) As String
        Dim dtNow As DateTime = Store.JapanNow()
        Dim oMs As List(Of Dictionary(Of String, String)) = Store.FindRows(iId, 24, iKey.ToString)
        If oMs.Count = 0 Then Return "EB50005"
        Dim ms As Dictionary(Of String, String) = oMs(0)
        Dim V = Function(o As Dictionary(Of String, String), s As String) Store.V(o, s)

        Dim m01 As Dictionary(Of String, String) = Store.FindRows(iId, 1, V(ms, "h_code")).FirstOrDefault
        Dim m02 As Dictionary(Of String, String) = Store.FindRows(iId, 2, V(ms, "h_code"), V(ms, "j_code")).FirstOrDefault
        Dim m06 As Dictionary(Of String, String) = Store.FindRows(iId, 8, V(ms, "s_code"), V(ms, "sj_code")).FirstOrDefault
        If V(m01, "edi_no") = "" Then Return "EE02001"     '排出事業者が加入者でない
        If V(m06, "edi_no") = "" Then Return "EE02003"     '処分業者が加入者でない

        Dim m As JwManifest = Store.State.manifests.Find(Function(x) x.ralbeto_id = iId AndAlso x.key_num = iKey)
        Dim bNew As Boolean = (m Is Nothing)
        If bNew Then
            m = New JwManifest With {.ralbeto_id = iId, .key_num = iKey, .reg_date = dtNow.ToString("yyyyMMdd")}
            Dim dNo As Decimal
            If Decimal.TryParse(V(ms, "m_no"), dNo) AndAlso dNo > 0 AndAlso Not Store.State.manifests.Exists(Function(x) NumEq_(x.mno, dNo.ToString)) Then
                m.mno = dNo.ToString("0")
            Else
                m.mno = Store.State.next_mno.ToString
                Store.State.next_mno += 1
            End If
            Store.State.manifests.Add(m)
        End If
        m.h_edi = V(m01, "edi_no")
        m.s_edi = V(m06, "edi_no")
        m.m_date = Store.Ymd(V(ms, "m_date"))
        m.upd_date = dtNow.ToString("yyyyMMdd")
        m.deleted = 0
        m.t_edi.Clear()
        m.details.Clear()

        Dim r As New Dictionary(Of String, String)
        r("ManiKbn") = "1"
        r("Hname") = V(m01, "name") : r("Hyno") = V(m01, "y_no") : Adr_(m01, r, "Hadr")
        r("Htel") = V(m01, "tel") : r("Hfax") = V(m01, "fax")
        r("Jname") = V(m02, "name") : r("Jyno") = V(m02, "y_no") : Adr_(m02, r, "Jadr") : r("Jtel") = V(m02, "tel")
        r("Touroku") = V(ms, "shozoku") : r("Hikiwata") = V(ms, "shimei")
        ' 荷姿 and 処分方法 go to JWNET as the EDI codes of the uploaded m11 (table 14) and m131 (table 17) rows.
        r("Quant") = V(ms, "quant") : r("UnCode") = V(ms, "un_code") : r("FgName") = V(ms, "fg_name")
        r("FgCode") = V(Store.FindRows(iId, 14, V(ms, "fg_code")).FirstOrDefault, "edi_fg")
        r("SJname") = V(m06, "name") : r("SJyno") = V(m06, "y_no") : Adr_(m06, r, "SJadr")
        r("SJtel") = V(m06, "tel") : r("SJfax") = V(m06, "fax")
        Dim m131 As Dictionary(Of String, String) = Store.FindRows(iId, 17, V(ms, "co_code1"), V(ms, "sh_code1")).FirstOrDefault
        r("ShCode") = V(m131, "edi_sh") : r("ShName") = V(m131, "sh_name")
        ' 廃棄物の種類 goes as the EDI code of the uploaded m102 row (table 13), split 2 + 1 + 1, with the m101 and m102 names.
        Dim m102 As Dictionary(Of String, String) = Store.FindRows(iId, 13, V(ms, "kind_code"), V(ms, "name_code")).FirstOrDefault
        Dim sKind As String = V(m102, "edi_name")
        If sKind.Length = 4 Then r("Lkind") = sKind.Substring(0, 2) : r("Mkind") = sKind.Substring(2, 1) : r("Skind") = sKind.Substring(3, 1) : r("Tkind") = "0"
        r("KindName") = V(Store.FindRows(iId, 12, V(ms, "kind_code")).FirstOrDefault, "name") : r("NameName") = V(m102, "name")
        r("Sdate") = Store.Ymd(V(ms, "s_date")) : r("Stanto") = V(ms, "s_tanto") : r("Squant") = V(ms, "s_quant") : r("Suncode") = V(ms, "s_un_code")
        r("SSdate") = Store.Ymd(V(ms, "ss_date"))
        r("SyobunEndFlg") = If(r("Sdate") <> "", "1", "0")
        r("SaisyuEndFlg") = If(r("SSdate") <> "", "1", "0")
        r("web_KeyNum") = iKey.ToString : r("web_KindCode") = V(ms, "kind_code") : r("web_NameCode") = V(ms, "name_code")
        r("web_FgCode") = V(ms, "fg_code") : r("web_UnCode") = V(ms, "un_code") : r("web_CoCode") = V(ms, "co_code1")
        r("web_ShCode") = V(ms, "sh_code1") : r("web_sUnCode") = V(ms, "s_un_code")

        ' Transport sections: table 37 rows of the manifest, or the t1..t5 codes of the row itself.
        Dim oUn As List(Of Dictionary(Of String, String)) = Store.FindRows(iId, 37, iKey.ToString)
        If oUn.Count = 0 Then
            For k As Integer = 1 To 5
                If V(ms, "t" & k & "_code") <> "" AndAlso V(ms, "t" & k & "_code") <> "0" Then
                    oUn.Add(New Dictionary(Of String, String) From {{"kukan", k.ToString}, {"t_code", V(ms, "t" & k & "_code")}})
                End If
            Next
        End If
        Dim bAllEnd As Boolean = oUn.Count > 0
        For Each un As Dictionary(Of String, String) In oUn.OrderBy(Function(x) V(x, "kukan"))
            Dim m03 As Dictionary(Of String, String) = Store.FindRows(iId, 3, V(un, "t_code")).FirstOrDefault
            If V(m03, "edi_no") = "" Then Return "EE02002"  '運搬業者が加入者でない
            m.t_edi.Add(V(m03, "edi_no"))
            If Store.Ymd(V(un, "t_date")) = "" Then bAllEnd = False
            Dim d As New List(Of String)(Enumerable.Repeat("", 53))
            d(0) = "R19" : d(2) = m.mno : d(3) = V(un, "kukan")
            Dim a As New Dictionary(Of String, String)
            Adr_(m03, a, "T") : Adr_(m02, a, "U")
            d(4) = V(m03, "edi_no") : d(5) = V(m03, "name") : d(6) = V(m03, "y_no") : d(7) = a("T1") : d(8) = a("T2") : d(9) = a("T3")
            d(11) = V(m03, "tel") : d(12) = V(m03, "fax")
            d(31) = V(m02, "name") : d(32) = V(m02, "y_no") : d(33) = a("U1") : d(34) = a("U2") : d(35) = a("U3") : d(37) = V(m02, "tel")
            d(39) = Store.Ymd(V(un, "t_date")) : d(40) = V(un, "t_tanto") : d(41) = V(un, "t_sharyou")
            d(42) = V(un, "t_quant") : d(43) = V(un, "t_un_code") : d(48) = "0" : d(49) = iKey.ToString : d(50) = m.mno : d(51) = V(un, "t_un_code")
            m.details.Add(d)
        Next
        r("UnpanEndFlg") = If(bAllEnd, "1", "0")
        m.r18 = r

        sMno = m.mno
        If bNew Then
            ' JWNET tells the carriers and the disposer that a manifest naming them was registered.
            For Each sEdi As String In m.t_edi.Distinct
                AddNotice_(sEdi, 202, m, dtNow)
            Next
            AddNotice_(m.s_edi, 302, m, dtNow)
        End If
        Return ""
    End Function

    ''' <summary>
    ''' A master's address in JWNET's parts, under sName & 1..3: the prefecture (part 1, 8 characters
    ''' at most), the rest of the local adr1 (part 2) and the local adr2 (part 3).
    ''' </summary>
    Private Sub Adr_(o As Dictionary(Of String, String), r As Dictionary(Of String, String), sName As String)
        Dim sAdr As String = Store.V(o, "adr1")
        Dim sPref As String = RegularExpressions.Regex.Match(sAdr, "^(北海道|東京都|京都府|大阪府|.{2,3}?県)").Value
        r(sName & "1") = sPref : r(sName & "2") = sAdr.Substring(sPref.Length) : r(sName & "3") = Store.V(o, "adr2")
    End Sub

    Private Sub AddNotice_(sEdi As String, iCd As Integer, m As JwManifest, dtNow As DateTime)
        Store.State.notices.Add(New JwNotice With {.note_no = Store.State.next_note_no, .edi_no = sEdi, .note_cd = iCd, .kind = 2,
            .note_date = dtNow.ToString("yyyyMMdd"), .note_time = dtNow.ToString("HHmmss"), .mno = m.mno, .m_date = m.m_date,
            .j_name = Store.V(m.r18, "Jname")})
        Store.State.next_note_no += 1
    End Sub
End Module
