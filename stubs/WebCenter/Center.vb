' Stand-in for the vendor's web centre: the member services behind the PHP endpoints that
' Cls_WebData and the forms call (uploaded tables, send reservations and their JWNET sending,
' the reservation/status list, data deletion, the manifest page).
Imports System.IO
Imports System.Text

Public Module Center

    Private ReadOnly m_oActive As New Dictionary(Of String, Integer)
    Private ReadOnly m_oSession As New HashSet(Of String)

    Public Function EucJp() As Encoding
        Return Encoding.GetEncoding("EUC-JP")
    End Function

    Public Function SJis() As Encoding
        Return Encoding.GetEncoding("Shift_JIS")
    End Function

#Region "maintenance.php"
    ''' <summary>
    ''' 0 = in service. maintenance.txt in the state folder may hold the centre's state code on its
    ''' first line (1, 2, 6, 7 maintenance, 4, 5 JWNET maintenance, 10 busy) and the lowest
    ''' SanpaiWEB version it serves on its second; an older or missing version asks for a version up (3).
    ''' </summary>
    Public Function Maintenance(oForm As Dictionary(Of String, String)) As String
        Dim sFile As String = Path.Combine(Store.StateDir, "maintenance.txt")
        Dim sLines As String() = If(File.Exists(sFile), File.ReadAllLines(sFile), {})
        Dim sVer1 As String = Store.V(oForm, "Version1")
        Dim sVer2 As String = Store.V(oForm, "Version2")
        Dim oVer As Version = Nothing
        If Not Version.TryParse(sVer1, oVer) OrElse Not Version.TryParse(sVer2, Nothing) Then Return "3"
        Dim oMin As Version = Nothing
        If sLines.Length > 1 AndAlso Version.TryParse(sLines(1).Trim, oMin) AndAlso oVer < oMin Then Return "3"
        Dim iCode As Integer
        If sLines.Length > 0 AndAlso Integer.TryParse(sLines(0).Trim, iCode) Then Return iCode.ToString
        Return "0"
    End Function
#End Region

#Region "upload.php"
    ''' <summary>
    ''' Applies the upload file "&lt;id&gt;_&lt;pc&gt;_&lt;time&gt;_INP.DAT" (EUC-JP, one "iTb,iUp,values…" line
    ''' per row) to the member's tables and writes the result "…_OUT.DAT" to the download folder.
    ''' Returns "" when done (what the code takes as success), else the refusal.
    ''' </summary>
    Public Function Upload(oForm As Dictionary(Of String, String)) As String
        Dim oMem As Member = Store.FindMember(Store.V(oForm, "ralbeto_id"))
        Dim sName As String = Store.SafeName(Store.V(oForm, "upload"))
        If oMem Is Nothing Then Return "NG: unknown ralbeto_id"
        If Not sName.StartsWith(oMem.ralbeto_id.ToString & "_") OrElse Not sName.EndsWith("_INP.DAT") Then Return "NG: bad upload name"
        Dim sIn As String = Path.Combine(Store.UploadDir, sName)
        If Not File.Exists(sIn) Then Return "NG: no upload file"

        Dim sPc As String = sName.Split("_"c)(1)
        Dim oOut As New StringBuilder
        Dim oTables As New Dictionary(Of Integer, List(Of String()))
        Dim iNo As Integer = 0
        For Each sLine As String In File.ReadAllText(sIn, EucJp).Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            iNo += 1
            oOut.Append(iNo).Append(","c).Append(ApplyLine_(oMem, sLine, sPc, oTables)).Append(vbCrLf)
        Next
        For Each kv In oTables
            Store.SaveTable(oMem.ralbeto_id, kv.Key, kv.Value)
        Next
        Store.Save()
        Store.WriteFtpFile(Path.Combine(Store.DownloadDir, sName.Replace("_INP.DAT", "_OUT.DAT")), EucJp.GetBytes(oOut.ToString))
        File.Delete(sIn)
        Return ""
    End Function

    Private Function ApplyLine_(oMem As Member, sLine As String, sPc As String, oTables As Dictionary(Of Integer, List(Of String()))) As String
        Dim f As String() = sLine.Split(","c)
        Dim iTb, iUp As Integer
        If f.Length < 7 OrElse Not Integer.TryParse(f(0), iTb) OrElse Not Integer.TryParse(f(1), iUp) OrElse iTb < 1 OrElse iTb > 37 OrElse iUp < 1 OrElse iUp > 4 Then
            Return "NG,bad line"
        End If
        Dim oDef As TableDef = Store.GetDef(iTb)
        ' The line ends in: extras of the table, time stamp, two versions, tag.
        Dim iData As Integer = f.Length - 2 - oDef.Extra - 4
        If oDef.Columns.Length > 0 AndAlso iData <> oDef.Columns.Length Then
            Return "NG," & iTb & ",field count " & iData & " expected " & oDef.Columns.Length
        End If
        If iData < oDef.KeyCount Then Return "NG," & iTb & ",no key"
        Dim oRow As String() = f.Skip(2).Take(iData).ToArray
        If oDef.Columns.Length > 0 Then
            Dim iIdx As Integer = Array.FindIndex(oDef.Columns, Function(c) c = "ralbeto_id")
            If iIdx >= 0 Then oRow(iIdx) = oMem.ralbeto_id.ToString
        End If

        ' Table 33 (sy_yoyaku) lines are send reservations of reports on registered manifests.
        If iTb = 33 Then
            Dim y As Dictionary(Of String, String) = Store.RowMap(33, oRow)
            If iUp = 3 Then Return "OK,33,ignored"
            Dim r As New Reservation With {.yoyaku_id = Store.State.next_yoyaku_id, .ralbeto_id = oMem.ralbeto_id, .pc = sPc,
                .key_num = CInt(Val(Store.V(y, "key_num"))), .jwnet_kbn = CInt(Val(Store.V(y, "jwnet_kbn"))), .report_code = Store.V(y, "jwnet_code"),
                .jwnet_mno = Store.V(y, "jwnet_mno"), .yoyaku_kbn = CInt(Val(Store.V(y, "yoyaku_kbn"))), .kukan = CInt(Val(Store.V(y, "kukan"))),
                .reserv_date = Store.JapanNow.ToString("yyyy/MM/dd HH:mm:ss")}
            Store.State.next_yoyaku_id += 1
            Store.State.reservations.Add(r)
            Return "OK,33,reserved " & r.yoyaku_id
        End If

        ' JWNET learns the subscribers (EDI number and password) of the member's parties from their masters.
        If iTb = 1 OrElse iTb = 2 OrElse iTb = 3 OrElse iTb = 8 Then
            Dim m As Dictionary(Of String, String) = Store.RowMap(iTb, oRow)
            Dim sEdi As String = Store.V(m, "edi_no").Trim
            If iUp <> 3 AndAlso sEdi <> "" AndAlso Store.V(m, "edi_pass") <> "" AndAlso Not Store.State.subscribers.Exists(Function(x) x.edi_no = sEdi) Then
                Store.State.subscribers.Add(New Subscriber With {.edi_no = sEdi, .pass = Store.V(m, "edi_pass"), .name = Store.V(m, "name")})
            End If
        End If

        If Not oTables.ContainsKey(iTb) Then oTables(iTb) = Store.LoadTable(oMem.ralbeto_id, iTb)
        Dim oRows As List(Of String()) = oTables(iTb)
        Dim iAt As Integer = oRows.FindIndex(Function(r) Store.SameKey(r, oRow, oDef.KeyCount))
        Dim sRes As String
        If iUp = 3 Then
            If iAt >= 0 Then oRows.RemoveAt(iAt)
            sRes = "OK," & iTb & ",deleted " & If(iAt >= 0, 1, 0)
        ElseIf iAt >= 0 Then
            oRows(iAt) = oRow
            sRes = "OK," & iTb & ",updated"
        Else
            oRows.Add(oRow)
            sRes = "OK," & iTb & ",inserted"
        End If

        ' A manifest sent with kind 0 (Edi_UpDate, not Edi_ReUpdate) is a send reservation.
        If iTb = 24 AndAlso f(2 + iData) = "0" Then
            Dim iKey As Integer
            If Integer.TryParse(oRow(0), iKey) Then
                Dim r As Reservation = Reserve(oMem, iKey, iUp, sPc)
                sRes &= ",reserved " & r.yoyaku_id
            End If
        End If
        Return sRes
    End Function

    Public Function Reserve(oMem As Member, iKey As Integer, iUp As Integer, sPc As String) As Reservation
        Dim r As Reservation = Store.State.reservations.Find(Function(x) x.ralbeto_id = oMem.ralbeto_id AndAlso x.key_num = iKey AndAlso x.status = 0 AndAlso x.jwnet_kbn <> 3)
        If r Is Nothing Then
            r = New Reservation With {.yoyaku_id = Store.State.next_yoyaku_id, .ralbeto_id = oMem.ralbeto_id, .key_num = iKey}
            Store.State.next_yoyaku_id += 1
            Store.State.reservations.Add(r)
        End If
        Dim bReg As Boolean = Store.State.manifests.Exists(Function(x) x.ralbeto_id = oMem.ralbeto_id AndAlso x.key_num = iKey AndAlso x.deleted = 0)
        r.yoyaku_kbn = If(iUp = 3, 3, If(bReg, 2, 1))
        r.reserv_date = Store.JapanNow.ToString("yyyy/MM/dd HH:mm:ss")
        r.pc = sPc
        Return r
    End Function
#End Region

#Region "JWNET sending of reservations"
    ''' <summary>jwnet/jwnet_up.php: sends the member's reservations for the given manifests to JWNET now.</summary>
    Public Function JwnetUp(oForm As Dictionary(Of String, String)) As String
        Dim oMem As Member = Store.FindMember(Store.V(oForm, "ralbeto_id"))
        If oMem Is Nothing Then Return "NG"
        Dim iOk As Integer = 0, iNg As Integer = 0
        BeginWork(oMem.ralbeto_id, Store.V(oForm, "pc"))
        Try
            For Each sKey As String In Store.V(oForm, "key_num").Split(","c)
                Dim iKey As Integer
                If Not Integer.TryParse(sKey, iKey) Then Continue For
                Dim oRes As List(Of Reservation) = Store.State.reservations.FindAll(Function(x) x.ralbeto_id = oMem.ralbeto_id AndAlso x.key_num = iKey AndAlso x.status = 0)
                If oRes.Count = 0 Then oRes.Add(Reserve(oMem, iKey, 1, Store.V(oForm, "pc")))
                For Each r As Reservation In oRes.OrderBy(Function(x) x.yoyaku_id)
                    If Send(r) Then iOk += 1 Else iNg += 1
                Next
            Next
        Finally
            EndWork(oMem.ralbeto_id, Store.V(oForm, "pc"))
        End Try
        Store.Save()
        Return "OK," & iOk & "," & iNg
    End Function

    Public Function Send(r As Reservation) As Boolean
        Dim sCode As String = ""
        Dim sMno As String = ""
        If r.jwnet_kbn = 3 Then
            ' Final disposal report (2000) or its cancel (2100) on a registered manifest.
            Dim m As JwManifest = Store.State.manifests.Find(Function(x) x.deleted = 0 AndAlso Decimal.TryParse(r.jwnet_mno, Nothing) AndAlso x.mno = Decimal.Parse(r.jwnet_mno).ToString("0"))
            If m Is Nothing Then
                sCode = "EB50005"
            ElseIf r.report_code <> "2000" AndAlso r.report_code <> "2100" Then
                sCode = "EB07001"
            Else
                Dim sToday As String = Store.JapanNow.ToString("yyyyMMdd")
                m.r18("SaisyuEndFlg") = If(r.report_code = "2000", "1", "0")
                m.r18("SaisyuEndDay") = If(r.report_code = "2000", sToday, "")
                m.upd_date = sToday
                sMno = m.mno
                Store.State.notices.Add(New JwNotice With {.note_no = Store.State.next_note_no, .edi_no = m.h_edi, .note_cd = If(r.report_code = "2000", 124, 125), .kind = 2,
                    .note_date = sToday, .note_time = Store.JapanNow.ToString("HHmmss"), .mno = m.mno, .m_date = m.m_date, .j_name = Store.V(m.r18, "Jname")})
                Store.State.next_note_no += 1
            End If
        ElseIf r.yoyaku_kbn = 3 Then
            Dim m As JwManifest = Store.State.manifests.Find(Function(x) x.ralbeto_id = r.ralbeto_id AndAlso x.key_num = r.key_num AndAlso x.deleted = 0)
            If m Is Nothing Then
                sCode = "EB50005"
            Else
                m.deleted = 1
                m.upd_date = Store.JapanNow.ToString("yyyyMMdd")
                sMno = m.mno
            End If
        Else
            sCode = Jwnet.RegisterFromMember(r.ralbeto_id, r.key_num, sMno)
        End If
        r.jwnet_date = Store.JapanNow.ToString("yyyy/MM/dd HH:mm:ss")
        r.jwnet_code = sCode
        If sMno <> "" Then r.jwnet_mno = sMno
        r.status = If(sCode = "", 1, 2)
        Return sCode = ""
    End Function

    ''' <summary>manireport.php: the manifests (key_num) the member has reserved and not yet sent.</summary>
    Public Function ManiReport(oForm As Dictionary(Of String, String)) As String
        Dim oMem As Member = Store.FindMember(Store.V(oForm, "ralbeto_id"))
        If oMem Is Nothing Then Return ""
        Return String.Join(",", Store.State.reservations.Where(Function(x) x.ralbeto_id = oMem.ralbeto_id AndAlso x.status = 0).Select(Function(x) x.key_num).Distinct)
    End Function

    Public Function PendingCount(iId As Integer) As Integer
        Return Store.State.reservations.Where(Function(x) x.ralbeto_id = iId AndAlso x.status = 0).Count
    End Function
#End Region

#Region "work in progress (progress.php, busy checks)"
    Public Sub BeginWork(iId As Integer, sPc As String)
        SyncLock m_oActive
            m_oActive(iId & "|" & sPc) = 1
        End SyncLock
    End Sub

    Public Sub SetStage(iId As Integer, sPc As String, iStage As Integer)
        SyncLock m_oActive
            m_oActive(iId & "|" & sPc) = iStage
        End SyncLock
    End Sub

    Public Sub EndWork(iId As Integer, sPc As String)
        SyncLock m_oActive
            m_oActive.Remove(iId & "|" & sPc)
        End SyncLock
    End Sub

    ''' <summary>progress.php: 0 waiting, 1 connecting, 2 receiving, 3 finishing; -1 for an unknown member.</summary>
    Public Function Progress(oForm As Dictionary(Of String, String)) As String
        Dim oMem As Member = Store.FindMember(Store.V(oForm, "ralbeto_id"))
        If oMem Is Nothing Then Return "-1"
        SyncLock m_oActive
            Dim i As Integer
            If m_oActive.TryGetValue(oMem.ralbeto_id & "|" & Store.V(oForm, "pc"), i) Then Return i.ToString
        End SyncLock
        Return "0"
    End Function

    ''' <summary>UnilinkCheck.php / ElbezoCheck.php: "member's requests in flight,member's open reservations,all requests in flight".</summary>
    Public Function Busy(oForm As Dictionary(Of String, String)) As String
        Dim oMem As Member = Store.FindMember(Store.V(oForm, "ralbeto_id"))
        Dim iId As Integer = If(oMem Is Nothing, 0, oMem.ralbeto_id)
        SyncLock m_oActive
            Dim iMine As Integer = m_oActive.Keys.Where(Function(k) k.StartsWith(iId & "|")).Count
            Return iMine & "," & If(oMem Is Nothing, 0, PendingCount(iId)) & "," & m_oActive.Count
        End SyncLock
    End Function
#End Region

#Region "JwnetUpload.php"
    ''' <summary>Answers the JWNET request file in the upload folder with the reply file in the download folder; "NG" on refusal.</summary>
    Public Function JwnetUpload(oForm As Dictionary(Of String, String)) As String
        Dim oMem As Member = Store.FindMember(Store.V(oForm, "ralbeto_id"))
        Dim sUp As String = Store.SafeName(Store.V(oForm, "upload"))
        Dim sDw As String = Store.SafeName(Store.V(oForm, "download"))
        If oMem Is Nothing OrElse sUp = "" OrElse sDw = "" Then Return "NG"
        Dim sIn As String = Path.Combine(Store.UploadDir, sUp)
        If Not File.Exists(sIn) Then Return "NG"
        Dim sPc As String = Store.V(oForm, "pcname")
        BeginWork(oMem.ralbeto_id, sPc)
        Try
            Dim sReq As String = File.ReadAllText(sIn, SJis)
            SetStage(oMem.ralbeto_id, sPc, 2)
            Dim sRep As String = Jwnet.Process(sReq)
            SetStage(oMem.ralbeto_id, sPc, 3)
            Store.WriteFtpFile(Path.Combine(Store.DownloadDir, sDw), SJis.GetBytes(sRep))
        Finally
            EndWork(oMem.ralbeto_id, sPc)
        End Try
        Return "OK"
    End Function
#End Region

#Region "yoyakulist.php / removeat.php"
    ''' <summary>
    ''' Writes the list (EUC-JP, one manifest per line, the 55 columns of dtPrintManiEx) to the
    ''' download folder under the name asked for. print: 1 reservations, 2 sent on sdate, 3 refused,
    ''' 4/5/7 transport/disposal/final-disposal end missing and 6 not sent, for m_date in sdate..edate.
    ''' </summary>
    Public Function YoyakuList(oForm As Dictionary(Of String, String)) As String
        Dim oMem As Member = Store.FindMember(Store.V(oForm, "ralbeto_id"))
        Dim sFile As String = Store.SafeName(Store.V(oForm, "file"))
        If sFile = "" Then Return "NG"
        Dim oLines As New List(Of String)
        If oMem IsNot Nothing Then
            Dim iPrint As Integer
            Integer.TryParse(Store.V(oForm, "print"), iPrint)
            Dim sSta As String = Store.Ymd(Store.V(oForm, "sdate"))
            Dim sEnd As String = Store.Ymd(Store.V(oForm, "edate"))
            Dim oRes As List(Of Reservation) = Store.State.reservations.Where(Function(x) x.ralbeto_id = oMem.ralbeto_id).ToList
            Dim oMs As List(Of String()) = Store.LoadTable(oMem.ralbeto_id, 24)
            Dim oUn As List(Of String()) = Store.LoadTable(oMem.ralbeto_id, 37)
            Dim oPick As New List(Of Tuple(Of Dictionary(Of String, String), Reservation))
            Select Case iPrint
                Case 1, 2, 3
                    For Each r As Reservation In oRes.OrderBy(Function(x) x.yoyaku_id)
                        Dim bOk As Boolean = (iPrint = 1 AndAlso r.status = 0) OrElse (iPrint = 3 AndAlso r.status = 2) OrElse
                                             (iPrint = 2 AndAlso r.status = 1 AndAlso Store.Ymd(r.jwnet_date) = sSta)
                        If Not bOk Then Continue For
                        Dim oRow As String() = oMs.Find(Function(x) x(0) = r.key_num.ToString)
                        oPick.Add(Tuple.Create(If(oRow Is Nothing, New Dictionary(Of String, String) From {{"key_num", r.key_num.ToString}}, Store.RowMap(24, oRow)), r))
                    Next
                Case 4, 5, 6, 7
                    For Each oRow As String() In oMs
                        Dim ms As Dictionary(Of String, String) = Store.RowMap(24, oRow)
                        Dim sDate As String = Store.Ymd(Store.V(ms, "m_date"))
                        If sDate = "" OrElse (sSta <> "" AndAlso sDate < sSta) OrElse (sEnd <> "" AndAlso sDate > sEnd) Then Continue For
                        Dim iKey As Integer = CInt(Val(oRow(0)))
                        Dim r As Reservation = oRes.Where(Function(x) x.key_num = iKey).OrderByDescending(Function(x) x.yoyaku_id).FirstOrDefault
                        Dim bSent As Boolean = oRes.Exists(Function(x) x.key_num = iKey AndAlso x.status = 1)
                        Dim bOk As Boolean
                        Select Case iPrint
                            Case 4 : bOk = bSent AndAlso oUn.Where(Function(u) u(0) = oRow(0)).Any(Function(u) Store.Ymd(Store.V(Store.RowMap(37, u), "t_date")) = "")
                            Case 5 : bOk = bSent AndAlso Store.Ymd(Store.V(ms, "s_date")) = ""
                            Case 7 : bOk = bSent AndAlso Store.Ymd(Store.V(ms, "ss_date")) = ""
                            Case Else : bOk = Not bSent
                        End Select
                        If bOk Then oPick.Add(Tuple.Create(ms, r))
                    Next
            End Select
            Dim iNo As Integer = 0
            For Each p In oPick
                iNo += 1
                oLines.Add(ListLine_(p.Item1, p.Item2, oUn, iNo))
            Next
        End If
        Store.WriteFtpFile(Path.Combine(Store.DownloadDir, sFile), EucJp.GetBytes(String.Concat(oLines.Select(Function(x) x & vbCrLf))))
        Return If(oMem Is Nothing, "NG", "")
    End Function

    Private Function ListLine_(ms As Dictionary(Of String, String), r As Reservation, oUn As List(Of String()), iNo As Integer) As String
        Dim V = Function(s As String) Store.V(ms, s)
        Dim sMno As String = V("m_no")
        If (sMno = "" OrElse Val(sMno) = 0) AndAlso r IsNot Nothing AndAlso r.jwnet_mno <> "" Then sMno = r.jwnet_mno
        Dim oFld As New List(Of String) From {V("key_num"), V("m_kbn"), V("m_date"), sMno, V("h_code"), V("j_code"), V("shimei"),
            V("kind_code"), V("name_code"), V("quant"), V("un_code"), V("co_code1"), V("sh_code1"), V("s_code"), V("sj_code"),
            V("s_date"), V("s_tanto"), V("ss_scode"), V("ss_date"), V("final_trader"), V("h_quant"), V("h_un_code"), V("s_quant"), V("s_un_code")}
        For k As Integer = 1 To 5
            Dim sK As String = k.ToString
            Dim un As String() = oUn.Find(Function(u) u.Length > 1 AndAlso u(0) = V("key_num") AndAlso u(1) = sK)
            Dim um As Dictionary(Of String, String) = If(un Is Nothing, Nothing, Store.RowMap(37, un))
            oFld.Add(If(um Is Nothing, V("t" & sK & "_code"), Store.V(um, "t_code")))
            oFld.Add(Store.V(um, "t_tanto"))
            oFld.Add(Store.V(um, "t_date"))
            oFld.Add(Store.V(um, "t_quant"))
            oFld.Add(Store.V(um, "t_un_code"))
        Next
        If r Is Nothing Then
            oFld.AddRange({"", "", "", ""})
        Else
            oFld.AddRange({r.yoyaku_id.ToString, r.yoyaku_kbn.ToString, If(r.jwnet_kbn = 3, r.report_code, {"0501", "0601", "0800"}(r.yoyaku_kbn - 1)), r.kukan.ToString})
        End If
        oFld.Add(iNo.ToString)
        oFld.Add("f")
        Return String.Join(",", oFld.Select(Function(x) x.Replace(",", " ")))
    End Function

    ''' <summary>removeat.php: cancels the reservations "no=id,id,…"; "" when all were cancelled, else what was not.</summary>
    Public Function RemoveAt(oForm As Dictionary(Of String, String)) As String
        Dim oMsg As New StringBuilder
        Dim sNo As String = Store.V(oForm, "no")
        If sNo.Trim = "" Then Return "取消しする送信予約が指定されていません。"
        For Each s As String In sNo.Split(","c)
            Dim iId As Integer
            Dim r As Reservation = Nothing
            If Integer.TryParse(s.Trim, iId) Then r = Store.State.reservations.Find(Function(x) x.yoyaku_id = iId)
            If r Is Nothing Then
                oMsg.AppendLine("送信予約 " & s.Trim & " はありません。")
            ElseIf r.status <> 0 Then
                oMsg.AppendLine("送信予約 " & s.Trim & " は送信済みのため取消しできません。")
            Else
                Store.State.reservations.Remove(r)
            End If
        Next
        Store.Save()
        Return oMsg.ToString
    End Function
#End Region

#Region "UseDataDel.php"
    ''' <summary>Deletes a member's data at the centre: table 0 = all of it, else the rows of the table whose first key column is key.</summary>
    Public Function UseDataDel(oForm As Dictionary(Of String, String)) As String
        Dim oMem As Member = Store.FindMember(Store.V(oForm, "ralbeto_id"))
        If oMem Is Nothing OrElse oMem.password <> Store.V(oForm, "pass") Then Return "NG: unknown RALBETO_ID or wrong password."
        Dim iTb As Integer
        If Not Integer.TryParse(Store.V(oForm, "table"), iTb) OrElse iTb < 0 OrElse iTb > 37 Then Return "NG: bad table."
        If iTb = 0 Then
            Store.DeleteMemberTables(oMem.ralbeto_id)
            Dim iCnt As Integer = Store.State.reservations.RemoveAll(Function(x) x.ralbeto_id = oMem.ralbeto_id AndAlso x.status = 0)
            Store.Save()
            Return "OK: all data of " & oMem.ralbeto_id & " deleted (" & iCnt & " reservations)."
        End If
        Dim sKey As String = Store.V(oForm, "key").Replace(",", "").Trim
        Dim oRows As List(Of String()) = Store.LoadTable(oMem.ralbeto_id, iTb)
        Dim iDel As Integer = oRows.RemoveAll(Function(r) Store.SameKey(r, {sKey}, 1))
        Store.SaveTable(oMem.ralbeto_id, iTb, oRows)
        Return "OK: " & iDel & " row(s) deleted from table " & iTb & "."
    End Function
#End Region

#Region "manifest/manifest_.php, manifest_0.php"
    ''' <summary>The login the program posts before it opens the manifest page for this PC.</summary>
    Public Function ManifestLogin(oForm As Dictionary(Of String, String), oQuery As Dictionary(Of String, String)) As String
        Dim oMem As Member = Store.FindMember(Store.V(oForm, "ralbeto_id"))
        If oMem Is Nothing OrElse oMem.password <> Store.V(oForm, "pass") Then Return "NG"
        SyncLock m_oSession
            m_oSession.Add(oMem.ralbeto_id & "|" & Store.V(oQuery, "pc_name"))
        End SyncLock
        Return "OK"
    End Function

    Public Function ManifestPage(oQuery As Dictionary(Of String, String)) As String
        Dim oMem As Member = Store.FindMember(Store.V(oQuery, "ralbeto_id"))
        Dim H = Function(s As String) Net.WebUtility.HtmlEncode(If(s, ""))
        Dim bIn As Boolean
        SyncLock m_oSession
            bIn = oMem IsNot Nothing AndAlso m_oSession.Contains(oMem.ralbeto_id & "|" & Store.V(oQuery, "pc_name"))
        End SyncLock
        Dim oH As New StringBuilder("<!DOCTYPE html><html><head><meta charset=""utf-8""><title>マニフェスト</title></head><body>")
        If Not bIn Then
            oH.Append("<p>ログインしていません。</p></body></html>")
            Return oH.ToString
        End If
        Dim sKey As String = Store.V(oQuery, "key")
        Dim oMs As List(Of Dictionary(Of String, String)) = Store.FindRows(oMem.ralbeto_id, 24, sKey)
        Dim m As JwManifest = Store.State.manifests.Find(Function(x) x.ralbeto_id = oMem.ralbeto_id AndAlso x.key_num.ToString = sKey)
        oH.Append("<h1>マニフェスト 登録番号 ").Append(H(sKey)).Append("</h1>")
        If oMs.Count = 0 Then
            oH.Append("<p>該当するマニフェストはありません。</p>")
        Else
            oH.Append("<table border=""1"">")
            If m IsNot Nothing Then
                oH.Append("<tr><th>マニフェスト番号</th><td>").Append(H(m.mno)).Append("</td></tr>")
                oH.Append("<tr><th>排出事業者</th><td>").Append(H(Store.V(m.r18, "Hname"))).Append("</td></tr>")
                oH.Append("<tr><th>処分業者</th><td>").Append(H(Store.V(m.r18, "SJname"))).Append("</td></tr>")
            End If
            For Each kv In oMs(0)
                If kv.Value <> "" Then oH.Append("<tr><th>").Append(H(kv.Key)).Append("</th><td>").Append(H(kv.Value)).Append("</td></tr>")
            Next
            oH.Append("</table>")
        End If
        oH.Append("<p>区間 ").Append(H(Store.V(oQuery, "kukan"))).Append(" / 頁 ").Append(H(Store.V(oQuery, "page"))).Append("</p></body></html>")
        Return oH.ToString
    End Function
#End Region

End Module
