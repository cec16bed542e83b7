Imports System.Text.RegularExpressions

''' <summary>
''' The real-time send (frmRealtime), the reservation/status lists (frmWebList with frmPrintPreviewSO)
''' and the reservation cancel and check view (frmWebRemove), on manifests of the sample company
''' that each test inserts into msdata and sends to the web centre through ＡＳＰアップロード (frmWebUpload).
''' </summary>
Public Class SendAndListTests
    Inherits ProgramTest
    Implements IDisposable

    ' The print test's manifests: handed over on a day of their own, numbered 39000000001 on.
    Private Shared ReadOnly DAY As Date = #2/3/2001#
    Private Const MNO As Long = 39000000000L
    ' The real-time send test's manifests: handed over on a day of their own, numbered by JWNET.
    Private Shared ReadOnly SENT_DAY As Date = #2/6/2001#
    Private ReadOnly m_oKeys As New List(Of Integer)

    Public Sub New()
        ' Inside the centre's service hours (uploads 4:00-23:50, JWNET in demo mode 9:00-18:00).
        TestEnv.SetCenterClock(Today.AddHours(10))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        ' Reservations still open for these manifests are cancelled (removeat.php takes the yoyaku_id, field 50 of the list),
        ' then their rows leave the centre (UseDataDel.php, tables 24 and 37) and the database.
        Using cWeb As New RALBETO.Cls_WebData(9)
            Dim sFile As String = cWeb.GetSanpaiLocalTextPath & "YoyakuList.dat"
            cWeb.EdiYoyakuList(1, "", "", "RALBETO_ASP_hA_YoyakuList.dat")
            If File.Exists(sFile) Then
                For Each sLine As String In File.ReadAllLines(sFile, Text.Encoding.GetEncoding("EUC-JP"))
                    Dim sF As String() = sLine.Split(","c)
                    If sF.Length > 49 AndAlso m_oKeys.Contains(CInt(Val(sF(0)))) Then cWeb.DirectPhpOpen(cWeb.GetAspServer & "/removeat.php", "no=" & sF(49), "")
                Next
                File.Delete(sFile)
            End If
            For Each iKey As Integer In m_oKeys
                For Each iTb As Integer In {24, 37}
                    cWeb.DirectPhpOpen("https://www4.datahost.example/UseDataDel.php", "ralbeto_id=900000001&pass=pass0001&table=" & iTb & "&key=" & iKey, "")
                Next
                TestEnv.Exec("DELETE FROM ralbeto.msdata_un WHERE key_num = @p0", iKey)
                TestEnv.Exec("DELETE FROM ralbeto.msdata WHERE key_num = @p0", iKey)
            Next
        End Using
    End Sub

    ''' <summary>A manifest of the sample company (shipper 1/1, carrier 1, disposer 1/1) in msdata; returns its key_num.</summary>
    Private Function NewManifest(ByVal dtDate As Date, Optional ByVal oMno As Object = Nothing) As Integer
        Dim iKey As Integer = CInt(TestEnv.Scalar(
            "INSERT INTO ralbeto.msdata (h_code, j_code, ord_no, m_kbn, mani_kbn, m_date, m_no, shimei, kind_code, name_code, quant, un_code, fg_code, co_code1, sh_code1, s_code, sj_code, u_date, u_tanto, ralbeto_id, web_kbn, Style) " &
            "VALUES (1, 1, @p0, 1, 1, @p1, @p2, @p3, 1, 1, 2.5, 1, 2, 1, 1, 1, 1, @p1, 1, 900000001, 1, 1); SELECT SCOPE_IDENTITY()",
            "hA-TEST", dtDate, oMno, "排出 一郎"))
        m_oKeys.Add(iKey)
        TestEnv.Exec("INSERT INTO ralbeto.msdata_un (key_num, kukan, t_code, u_date, u_tanto) VALUES (@p0, 1, 1, @p1, 1)", iKey, Today)
        Return iKey
    End Function

    ''' <summary>Sends the manifests through ＡＳＰアップロード (マニフェスト, 送信予約 ticked or not) and waits until the centre holds them.</summary>
    Private Shared Sub Upload(ByVal bReserve As Boolean, ByVal ParamArray iKeys() As Integer)
        Using f As RALBETO.frmWebUpload = TestEnv.OpenWebUpload(RALBETO.ClsMasterKey.EndKey.MSDATA)
            Ctl(Of CheckBox)(f, "chkReserv").Checked = bReserve
            Dim dgv As DataGridView = Ctl(Of DataGridView)(f, "dgvTable")
            dgv.ClearSelection()
            For Each r As DataGridViewRow In dgv.Rows
                r.Selected = iKeys.Contains(CInt(r.Cells("登録番号").Value))
            Next
            Using d As New Dialogs
                Ctl(Of Button)(f, "btnUpdate").PerformClick()
                TestEnv.Pump()
                Assert.Equal({"ＡＳＰアップロード: 登録できました。"}, d.Messages)
            End Using
        End Using
        ' The upload runs in the background.
        Dim sFile As String = "/var/lib/webcenter/m900000001/t24.csv"
        Dim dtEnd As Date = Now.AddSeconds(60)
        Do Until (File.Exists(sFile) AndAlso iKeys.All(Function(k) File.ReadAllLines(sFile).Any(Function(s) s.StartsWith(k & ",")))) OrElse Now > dtEnd
            TestEnv.Pump(200)
        Loop
    End Sub

    Private Shared Function RowOf(ByVal dgv As DataGridView, ByVal iKey As Integer) As DataGridViewRow
        Return dgv.Rows.Cast(Of DataGridViewRow).SingleOrDefault(Function(r) CInt(Val(r.Cells("key_num").Value & "")) = iKey)
    End Function

    <Fact>
    Public Sub RealtimeListsTheReservedManifestAndSendsItToJwnet()
        Dim iKeys As Integer() = Enumerable.Range(1, 12).Select(Function(i) NewManifest(SENT_DAY)).ToArray
        Dim iKey As Integer = iKeys(0)
        ' Every third is 廃プラスチック類 (2/1, JWNET 0601), the others 汚泥 (1/1, 0201).
        For i As Integer = 1 To 11 Step 3
            TestEnv.Exec("UPDATE ralbeto.msdata SET kind_code = 2 WHERE key_num = @p0", iKeys(i))
        Next
        ' JWNET takes the parties, waste kinds and treatment methods from the masters at the centre (ＡＳＰ一括アップロード).
        Using f As New RALBETO.frmAllUpload With {.SetWebKbn = 9}
            f.Show()
            TestEnv.Pump()
            Ctl(Of Button)(f, "btnAlloff").PerformClick()
            For Each s As String In {"chkM01", "chkM02", "chkM03", "chkM06", "chkM101", "chkM102", "chkM131"}
                Ctl(Of CheckBox)(f, s).Checked = True
            Next
            Using d As New Dialogs(DialogResult.Yes)
                Ctl(Of Button)(f, "btnRun").PerformClick()
                TestEnv.Pump()
            End Using
        End Using
        Upload(True, iKeys)

        Dim fRt As New RALBETO.frmRealtime With {.SetWebKbn = 9}
        fRt.Show()
        TestEnv.Pump()
        Ctl(Of Button)(fRt, "btnFind").PerformClick()
        TestEnv.Pump()
        Dim dgv As DataGridView = Ctl(Of DataGridView)(fRt, "dgvJwnetList")
        Dim rw As DataGridViewRow = RowOf(dgv, iKey)
        Assert.NotNull(rw)
        Assert.Equal("サンプル産業株式会社", rw.Cells("h_name").Value)
        Assert.Equal("東京運搬株式会社", rw.Cells("t_name").Value)
        Assert.Equal("千葉工場", rw.Cells("sj_name").Value)

        ' A double click opens the manifest page in the browser (stand-in: the page lands in /tmp/browser).
        dgv.CurrentCell = rw.Cells("key_num")
        Dim sLog As String = "/tmp/browser/urls.log"
        Dim iSeen As Integer = If(File.Exists(sLog), File.ReadAllLines(sLog).Length, 0)
        DownloadTests.Run(dgv, "OnDoubleClick", EventArgs.Empty)
        Dim dtEnd As Date = Now.AddSeconds(15)
        Do Until (File.Exists(sLog) AndAlso File.ReadAllLines(sLog).Skip(iSeen).Any(Function(x) x.Contains("&key=" & iKey & "&"))) OrElse Now > dtEnd
            TestEnv.Pump(200)
        Loop
        Assert.Contains(File.ReadAllLines(sLog).Skip(iSeen), Function(x) x.Contains("/manifest/manifest_0.php?mani=1&key=" & iKey & "&"))

        dgv.ClearSelection()
        For Each k As Integer In iKeys
            RowOf(dgv, k).Selected = True
        Next
        Using d As New Dialogs(DialogResult.Yes)
            Ctl(Of Button)(fRt, "btnTrans").PerformClick()
            TestEnv.Pump()
            Assert.Equal("確認: 送信が完了しました。", d.Messages.Last())
        End Using
        Assert.Equal(0, dgv.RowCount)
        ' A double click on the emptied list does nothing.
        DownloadTests.Run(dgv, "OnDoubleClick", EventArgs.Empty)
        ' Sent, it is no longer among the reservations マニ抽出 lists.
        Ctl(Of Button)(fRt, "btnFind").PerformClick()
        TestEnv.Pump()
        Assert.Null(RowOf(dgv, iKey))

        ' The download gets them back from JWNET (by their handed-over day), the addresses in JWNET's parts.
        Dim fd As RALBETO.frmWebDownload = DownloadTests.Open()
        Try
            DownloadTests.DownloadByDate(fd, SENT_DAY, SENT_DAY)
            Dim dgvD As DataGridView = Ctl(Of DataGridView)(fd, "dgvManiR18")
            Assert.Equal(12, dgvD.RowCount)
            Assert.Equal({"東京都", "千代田区千代田", "1-1"}, {"Hadr1R18", "Hadr2R18", "Hadr3R18"}.Select(Function(c) dgvD.Item(c, 0).Value.ToString))
            ' 印刷 of pages 1-2: 11 rows on page 1, the 12th on page 2.
            Dim sText As String = TestEnv.PrintList(Ctl(Of Button)(fd, "btnPrint"), {1, 2})
            Assert.Equal(12, dgvD.Rows.Cast(Of DataGridViewRow).Count(Function(r) sText.Contains(r.Cells("MnoR18").Value.ToString)))
            ' JWNET's names of kind, name and method; 絞込み by 廃棄物種類 keeps the four of 廃プラスチック類.
            Assert.Equal({"汚泥", "有機性汚泥", "焼却"}, {"KindNameR18", "NameNameR18", "ShNameR18"}.Select(Function(c) dgvD.Item(c, 0).Value.ToString))
            Assert.Equal(4, DownloadTests.FilterByKind(fd, 2).Length)
            Assert.All(dgvD.Rows.Cast(Of DataGridViewRow), Sub(r) Assert.Equal("廃プラスチック", r.Cells("NameNameR18").Value.ToString))
        Finally
            DownloadTests.CloseAll(fd)
        End Try
    End Sub

    <Fact>
    Public Sub WebListPrintsTheUnsentListPageByPage()
        ' Twelve manifests of one day: 11 rows fill page 1, the 12th goes on page 2. A 13th on the next day.
        Dim iKeys As Integer() = Enumerable.Range(1, 13).Select(Function(i) NewManifest(DAY.AddDays(i \ 13), MNO + i)).ToArray
        Upload(False, iKeys)
        Dim f As New RALBETO.frmWebList With {.SetWebKbn = 9}
        f.Show()
        TestEnv.Pump()
        CObj(Ctl(Of Control)(f, "cmbReport")).SelectedIndex = 6        ' 未送信リスト
        Ctl(Of GrapeCity.Win.Input.Date)(f, "dteMdateSta").Value = DAY  ' 交付日 DAY～DAY
        Dim oRows As New Regex("\b" & MNO \ 100 & "\d\d\b")
        Assert.Equal(12, oRows.Matches(TestEnv.PrintList(Ctl(Of Button)(f, "btnPrint"))).Count)
        Assert.Equal("2/2", TestEnv.PreviewPage)
        ' Pages 1-2 of the 13 rows (DAY～DAY+1): page 2 starts with the 12th.
        Ctl(Of GrapeCity.Win.Input.Date)(f, "dteMdateEnd").Value = DAY.AddDays(1)
        Assert.Equal(13, oRows.Matches(TestEnv.PrintList(Ctl(Of Button)(f, "btnPrint"), {1, 2})).Count)

        ' 同じマニフェストは印刷しない on 60 rows made from that list, numbered 38000000000 on: rows 10-11
        ' and 58-59 repeat the manifest before them. Row 10, skipped at the page break, ends page 1,
        ' page 2 printed alone skips row 11 too, and the list ends on page 6.
        Dim sFile As String
        Using cWeb As New RALBETO.Cls_WebData(9)
            sFile = cWeb.GetSanpaiLocalTextPath & "YoyakuList.dat"
        End Using
        Dim oEuc As Text.Encoding = Text.Encoding.GetEncoding("EUC-JP")
        Dim sF() As String = File.ReadAllLines(sFile, oEuc)(0).Split(","c)
        File.WriteAllLines(sFile, Enumerable.Range(0, 60).Select(
            Function(i)
                sF(0) = If(i = 10 OrElse i = 11, 10, Math.Min(i, 57) + 1).ToString ' key_num
                sF(3) = (38000000000L + i).ToString                         ' m_no
                sF(sF.Length - 2) = (i + 1).ToString                        ' the list's line number
                Return String.Join(",", sF)
            End Function), oEuc)
        Dim btn As New Button
        AddHandler btn.Click, Sub()
                                  Using p As New RALBETO.frmPrintPreviewSO With {.SetWebKbn = 9, .SetPrint = 6, .SetIdentity = True}
                                      p.ShowDialog()
                                  End Using
                              End Sub
        Assert.Equal(Enumerable.Range(12, 10).Select(Function(i) (38000000000L + i).ToString),
                     New Regex("\b380000000\d\d\b").Matches(TestEnv.PrintList(btn, {2, 2})).Cast(Of Match).Select(Function(m) m.Value))
        Assert.Equal("2/6", TestEnv.PreviewPage)
        ' Right clicks at 25 % stop above 0.
        Using p As New RALBETO.frmPrintPreviewSO With {.SetWebKbn = 9, .SetPrint = 6}
            p.Show()
            TestEnv.Pump()
            Dim ppc As PrintPreviewControl = Ctl(Of PrintPreviewControl)(p, "ppcPreview")
            ppc.Zoom = 0.25
            For i As Integer = 1 To 3
                DownloadTests.Run(p, "ppcPreview_MouseClick", ppc, New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))
            Next
            Assert.InRange(ppc.Zoom, 0.01, 0.1)
        End Using
    End Sub

    <Fact>
    Public Sub WebRemoveCancelsTheSelectedReservation()
        Dim iKey As Integer = NewManifest(Today)
        Upload(True, iKey)

        Dim f As New RALBETO.frmWebRemove With {.SetWebKbn = 9}
        f.Show()
        TestEnv.Pump()
        Ctl(Of Button)(f, "btnFind").PerformClick()
        TestEnv.Pump()
        Dim dgv As DataGridView = Ctl(Of DataGridView)(f, "dgvYoyaku")
        Dim rw As DataGridViewRow = RowOf(dgv, iKey)
        Assert.NotNull(rw)
        Assert.Equal("サンプル産業株式会社", rw.Cells("h_name").Value)
        Assert.Equal("排出新規登録", rw.Cells("jwnet_code_name").Value)
        dgv.ClearSelection()
        rw.Selected = True
        Using d As New Dialogs(DialogResult.Yes)
            Ctl(Of Button)(f, "btnSend").PerformClick()
            TestEnv.Pump()
            Assert.Equal("ＡＳＰ印刷設定: 送信予約を取り消しました。", d.Messages.Last())
        End Using
        ' The list is read again from the centre.
        Assert.Null(RowOf(dgv, iKey))
    End Sub

    <Fact>
    Public Sub WebListViewOpensTheCheckViewOfTheReservations()
        Dim iKey As Integer = NewManifest(Today)
        Upload(True, iKey)
        Dim oKeys As New List(Of Integer)

        Dim f As New RALBETO.frmWebList With {.SetWebKbn = 9}
        f.Show()
        TestEnv.Pump()
        CObj(Ctl(Of Control)(f, "cmbReport")).SelectedIndex = 1        ' 送信予約リスト
        Using d As New Dialogs(DialogResult.OK,
                Function(m As Form)
                    If m.GetType().Name <> "frmWebRemove" Then Return False
                    Assert.Equal("ＡＳＰチェックビュー", m.Text.Substring(0, 10))
                    oKeys.AddRange(Ctl(Of DataGridView)(m, "dgvYoyaku").Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells("key_num").Value)))
                    m.Close()
                    Return True
                End Function)
            Ctl(Of Button)(f, "btnView").PerformClick()
        End Using
        Assert.Contains(iKey, oKeys)
    End Sub

    <Fact>
    Public Sub WebListViewWithNothingFoundStaysOnTheList()
        Dim f As New RALBETO.frmWebList With {.SetWebKbn = 9}
        f.Show()
        TestEnv.Pump()
        CObj(Ctl(Of Control)(f, "cmbReport")).SelectedIndex = 2        ' 送信済みリスト
        Ctl(Of GrapeCity.Win.Input.Date)(f, "dteTrans").Value = DAY   ' a day with no sends
        Using d As New Dialogs()
            Ctl(Of Button)(f, "btnView").PerformClick()
            TestEnv.Pump()
            Assert.Equal({"ＡＳＰ印刷設定: 抽出対象データがありませんでした。"}, d.Messages)
        End Using
        Assert.True(f.Visible)
    End Sub

    <Fact>
    Public Sub WebListAsksForTheSendDateOfTheSentList()
        Dim f As New RALBETO.frmWebList With {.SetWebKbn = 9}
        f.Show()
        TestEnv.Pump()
        CObj(Ctl(Of Control)(f, "cmbReport")).SelectedIndex = 2        ' 送信済みリスト, no date given
        Using d As New Dialogs()
            Ctl(Of Button)(f, "btnPrint").PerformClick()
            TestEnv.Pump()
            Assert.Equal({"ＡＳＰ印刷設定: 送信日が未入力です。"}, d.Messages)
        End Using
    End Sub
End Class
