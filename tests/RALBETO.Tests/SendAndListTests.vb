''' <summary>
''' The real-time send (frmRealtime), the reservation/status lists (frmWebList with frmPrintPreviewSO)
''' and the reservation cancel and check view (frmWebRemove), on a manifest of the sample company
''' that each test inserts into msdata and reserves at the web centre as the program does.
''' </summary>
Public Class SendAndListTests
    Inherits ProgramTest
    Implements IDisposable

    Private ReadOnly m_oKeys As New List(Of Integer)

    Public Sub New()
        ' Inside the centre's service hours (uploads 4:00-23:50, JWNET in demo mode 9:00-18:00).
        TestEnv.SetCenterClock(Today.AddHours(10))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        ' Reservations still open for these manifests are cancelled (removeat.php takes the yoyaku_id, field 50 of the list).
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
        End Using
        For Each iKey As Integer In m_oKeys
            TestEnv.Exec("DELETE FROM ralbeto.msdata_un WHERE key_num = @p0", iKey)
            TestEnv.Exec("DELETE FROM ralbeto.msdata WHERE key_num = @p0", iKey)
        Next
    End Sub

    ''' <summary>A manifest of the sample company (shipper 1/1, carrier 1, disposer 1/1) in msdata; returns its key_num.</summary>
    Private Function NewManifest() As Integer
        Dim iKey As Integer = CInt(TestEnv.Scalar(
            "INSERT INTO ralbeto.msdata (h_code, j_code, ord_no, m_kbn, mani_kbn, m_date, shimei, kind_code, name_code, quant, un_code, fg_code, co_code1, sh_code1, s_code, sj_code, u_date, u_tanto, ralbeto_id, web_kbn, Style) " &
            "VALUES (1, 1, @p0, 1, 1, @p1, @p2, 1, 1, 2.5, 1, 2, 1, 1, 1, 1, @p1, 1, 900000001, 1, 1); SELECT SCOPE_IDENTITY()",
            "hA-TEST", Today, "排出 一郎"))
        m_oKeys.Add(iKey)
        TestEnv.Exec("INSERT INTO ralbeto.msdata_un (key_num, kukan, t_code, u_date, u_tanto) VALUES (@p0, 1, 1, @p1, 1)", iKey, Today)
        Return iKey
    End Function

    ''' <summary>Sends the manifest, its parties and its transport rows to the web centre as a send reservation (as frmWebUpload does with 送信予約).</summary>
    Private Sub Reserve(ByVal iKey As Integer)
        Using cWeb As New RALBETO.Cls_WebData(9)
            Using ta As New RALBETO.dsAspDataTableAdapters.m01TableAdapter
                Assert.True(cWeb.Edi_UpDate(ta.GetDataByKey(1)(0), 1, 1))
            End Using
            Using ta As New RALBETO.dsAspDataTableAdapters.m02TableAdapter
                Assert.True(cWeb.Edi_UpDate(ta.GetDataByKey(1, 1)(0), 2, 1))
            End Using
            Using ta As New RALBETO.dsAspDataTableAdapters.m03TableAdapter
                Assert.True(cWeb.Edi_UpDate(ta.GetDataByKey(1)(0), 3, 1))
            End Using
            Using ta As New RALBETO.dsAspDataTableAdapters.m06TableAdapter
                Assert.True(cWeb.Edi_UpDate(ta.GetDataByKey(1, 1)(0), 8, 1))
            End Using
            Using ta As New RALBETO.dsAspDataTableAdapters.msdataTableAdapter
                Assert.True(cWeb.Edi_UpDate(ta.GetDataByKey(iKey)(0), 24, 1))
            End Using
            Using ta As New RALBETO.dsAspDataTableAdapters.MsdataJoinMsdataunTableAdapter
                For Each dr As DataRow In ta.GetDataByKeyNum(iKey)
                    Assert.True(cWeb.Edi_UpDate(dr, 37, 1))
                Next
            End Using
            cWeb.Edi_UpLoad()
            ' The upload runs in the background; the centre lists the reservation once it has applied it.
            Dim dtEnd As Date = Now.AddSeconds(60)
            Do Until Reserved(cWeb).Contains(iKey.ToString) OrElse Now > dtEnd
                Threading.Thread.Sleep(200)
            Loop
        End Using
    End Sub

    ''' <summary>The manifests the centre holds open reservations for (what frmRealtime's マニ抽出 asks for).</summary>
    Private Shared Function Reserved(ByVal cWeb As RALBETO.Cls_WebData) As String()
        Dim sRet As String = ""
        cWeb.DirectPhpOpen(cWeb.GetAspServer & "/manireport.php", "ralbeto_id=" & cWeb.Get_RalbetoID & "&pc=" & My.Computer.Name, sRet)
        Return sRet.Split(","c)
    End Function

    Private Shared Function RowOf(ByVal dgv As DataGridView, ByVal iKey As Integer) As DataGridViewRow
        Return dgv.Rows.Cast(Of DataGridViewRow).SingleOrDefault(Function(r) CInt(Val(r.Cells("key_num").Value & "")) = iKey)
    End Function

    <Fact>
    Public Sub RealtimeListsTheReservedManifestAndSendsItToJwnet()
        Dim iKey As Integer = NewManifest()
        Reserve(iKey)

        Dim f As New RALBETO.frmRealtime With {.SetWebKbn = 9}
        f.Show()
        TestEnv.Pump()
        Ctl(Of Button)(f, "btnFind").PerformClick()
        TestEnv.Pump()
        Dim dgv As DataGridView = Ctl(Of DataGridView)(f, "dgvJwnetList")
        Dim rw As DataGridViewRow = RowOf(dgv, iKey)
        Assert.NotNull(rw)
        Assert.Equal("サンプル産業株式会社", rw.Cells("h_name").Value)
        Assert.Equal("東京運搬株式会社", rw.Cells("t_name").Value)
        Assert.Equal("千葉工場", rw.Cells("sj_name").Value)

        ' A double click opens the manifest page in the browser (stand-in: the page lands in /tmp/browser).
        dgv.CurrentCell = rw.Cells("key_num")
        Dim sLog As String = "/tmp/browser/urls.log"
        Dim iSeen As Integer = If(File.Exists(sLog), File.ReadAllLines(sLog).Length, 0)
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dgv, {EventArgs.Empty})
        Dim dtEnd As Date = Now.AddSeconds(15)
        Do Until (File.Exists(sLog) AndAlso File.ReadAllLines(sLog).Skip(iSeen).Any(Function(x) x.Contains("&key=" & iKey & "&"))) OrElse Now > dtEnd
            TestEnv.Pump(200)
        Loop
        Assert.Contains(File.ReadAllLines(sLog).Skip(iSeen), Function(x) x.Contains("/manifest/manifest_0.php?mani=1&key=" & iKey & "&"))

        dgv.ClearSelection()
        rw.Selected = True
        Using d As New Dialogs(DialogResult.Yes)
            Ctl(Of Button)(f, "btnTrans").PerformClick()
            TestEnv.Pump()
            Assert.Equal("確認: 送信が完了しました。", d.Messages.Last())
        End Using
        Assert.Equal(0, dgv.RowCount)
        Using cWeb As New RALBETO.Cls_WebData(9)
            Assert.DoesNotContain(iKey.ToString, Reserved(cWeb))
        End Using
    End Sub
    <Fact>
    Public Sub WebListPrintsTheReservationListOnThePrinter()
        Dim iKey As Integer = NewManifest()
        Reserve(iKey)
        Dim dtStart As Date = Now
        Dim oNodes As New List(Of String)

        Dim f As New RALBETO.frmWebList With {.SetWebKbn = 9}
        f.Show()
        TestEnv.Pump()
        CObj(Ctl(Of Control)(f, "cmbReport")).SelectedIndex = 1        ' 送信予約リスト
        ' The preview is modal: once it has drawn, its index is read, it is printed (the print dialog answered with OK) and closed.
        Dim iStep As Integer = 0
        Using dlg As New ModalDriver(
                Function(m As Form)
                    If m.GetType().Name = "frmPrintPreviewSO" AndAlso iStep = 0 AndAlso Ctl(Of TreeView)(m, "treList").Nodes.Count > 0 Then
                        oNodes.AddRange(Ctl(Of TreeView)(m, "treList").Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
                        Dim ts As ToolStrip = m.Controls.OfType(Of ToolStrip).First(Function(t) t.Items.ContainsKey("tsbPrint"))
                        iStep = 1
                        m.BeginInvoke(New MethodInvoker(AddressOf ts.Items("tsbPrint").PerformClick))
                    ElseIf iStep = 1 AndAlso m.GetType().Name <> "frmPrintPreviewSO" AndAlso m.GetType().Name <> "frmWebList" Then
                        iStep = 2
                        CType(m.AcceptButton, Button).PerformClick()
                    ElseIf iStep = 2 AndAlso m.GetType().Name = "frmPrintPreviewSO" Then
                        m.Close()
                        Return True
                    End If
                    Return False
                End Function)
            Ctl(Of Button)(f, "btnPrint").PerformClick()
        End Using
        Assert.Contains("サンプル産業株式会社(" & iKey & "- )", oNodes)
        Dim dtEnd As Date = Now.AddSeconds(20)
        Do Until NewPdfs(dtStart).Any() OrElse Now > dtEnd
            Threading.Thread.Sleep(200)
        Loop
        Assert.NotEmpty(NewPdfs(dtStart))
    End Sub

    <Fact>
    Public Sub WebRemoveCancelsTheSelectedReservation()
        Dim iKey As Integer = NewManifest()
        Reserve(iKey)

        Dim f As New RALBETO.frmWebRemove With {.SetWebKbn = 9}
        f.Show()
        TestEnv.Pump()
        Ctl(Of Button)(f, "btnFind").PerformClick()
        TestEnv.Pump()
        Dim dgv As DataGridView = Ctl(Of DataGridView)(f, "dgvYoyaku")
        Dim rw As DataGridViewRow = RowOf(dgv, iKey)
        Assert.NotNull(rw)
        Assert.Equal("サンプル産業株式会社", rw.Cells("h_name").Value)
        dgv.ClearSelection()
        rw.Selected = True
        Using d As New Dialogs(DialogResult.Yes)
            Ctl(Of Button)(f, "btnSend").PerformClick()
            TestEnv.Pump()
            Assert.Equal("ＡＳＰ印刷設定: 送信予約を取り消しました。", d.Messages.Last())
        End Using
        Assert.Null(RowOf(dgv, iKey))
        Using cWeb As New RALBETO.Cls_WebData(9)
            Assert.DoesNotContain(iKey.ToString, Reserved(cWeb))
        End Using
    End Sub

    <Fact>
    Public Sub WebListViewOpensTheCheckViewOfTheReservations()
        Dim iKey As Integer = NewManifest()
        Reserve(iKey)
        Dim oKeys As New List(Of Integer)

        Dim f As New RALBETO.frmWebList With {.SetWebKbn = 9}
        f.Show()
        TestEnv.Pump()
        CObj(Ctl(Of Control)(f, "cmbReport")).SelectedIndex = 1        ' 送信予約リスト
        Using dlg As New ModalDriver(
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

    Private Shared Function NewPdfs(ByVal dtSince As Date) As IEnumerable(Of String)
        Dim sDir As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        If Not Directory.Exists(sDir) Then Return {}
        Return Directory.GetFiles(sDir, "*.pdf").Where(Function(x) File.GetLastWriteTime(x) >= dtSince.AddSeconds(-1))
    End Function
End Class

''' <summary>Acts on the modal forms a handler opens (a timer runs inside their message loop) until the action returns True.</summary>
Public Class ModalDriver
    Implements IDisposable
    Private ReadOnly m_oAct As Func(Of Form, Boolean)
    Private m_bDone As Boolean
    Private WithEvents m_oTimer As New Timer With {.Interval = 300}

    Public Sub New(ByVal oAct As Func(Of Form, Boolean))
        m_oAct = oAct
        m_oTimer.Start()
    End Sub

    Private Sub Tick_(ByVal sender As Object, ByVal e As EventArgs) Handles m_oTimer.Tick
        If m_bDone Then Return
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.Visible AndAlso m_oAct(f) Then m_bDone = True : Exit For
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m_oTimer.Stop()
        m_oTimer.Dispose()
    End Sub
End Class
