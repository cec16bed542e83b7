Imports System.Reflection
Imports System.Text.RegularExpressions

''' <summary>
''' ＡＳＰ通知情報 (frmWebNotice: JWNET notices fetched, filtered, approved/rejected, printed) and
''' ＡＳＰ最終処分終了報告 (frmHimoUp with its search dialog frmHimoFind: primary manifests linked
''' to secondaries, final-disposal report and its cancel), run through the forms' own handlers
''' against the database and the web centre stand-in (subscriber 1234567's notices).
''' </summary>
Public Class NoticeAndFinalReportTests
    Inherits ProgramTest

    Private Const CENTER_JSON As String = "/var/lib/webcenter/center.json"
    Private Const HIMO_XML As String = "/var/lib/winpaths/c/Soft/RALBETO/Dat/Setting/SanpaiWebSetting.xml"
    ' the test's own manifests: a primary and the secondary linked to it
    Private Const MNO_PRIMARY As Decimal = 31000000901D
    Private Const MNO_SECOND As Decimal = 31000000902D

#Region "helpers"
    ''' <summary>A control (or other Friend member) of a form, by name.</summary>
    Private Shared Function Ctl(ByVal f As Object, ByVal sName As String) As Object
        Return f.GetType().GetProperty(sName, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(f)
    End Function

    Private Shared Function Grid(ByVal f As Object, ByVal sName As String) As DataGridView
        Return CType(Ctl(f, sName), DataGridView)
    End Function

    Private Shared Sub Press(ByVal f As Object, ByVal sName As String)
        CType(Ctl(f, sName), Button).PerformClick()
        TestEnv.Pump(100)
    End Sub

    ''' <summary>The centre's Japan clock at noon today: inside every service window.</summary>
    Private Shared Sub Noon()
        TestEnv.SetCenterClock(Date.Today.AddHours(12))
    End Sub

    Private Shared Function NewNotice() As RALBETO.frmWebNotice
        Dim f As New RALBETO.frmWebNotice With {.SetWebKbn = 9, .SetUserID = 1}
        f.Show()
        TestEnv.Pump()
        Return f
    End Function

    ''' <summary>Fetches subscriber 1234567's notices of April 2025 (read ones included, every kind) as its own company.</summary>
    Private Shared Sub Fetch(ByVal f As RALBETO.frmWebNotice)
        Ctl(f, "cmbInfo").SelectedIndex = 1            '照会済み含む
        Ctl(f, "cmbKind").SelectedIndex = 3            '全ての通知
        Ctl(f, "dteFrom").Value = #4/1/2025#
        Ctl(f, "dteTo").Value = #4/30/2025#
        CType(Ctl(f, "rbnJisya"), RadioButton).Checked = True
        Press(f, "btnFind")
    End Sub

    Private Shared Function RowOf(ByVal dgv As DataGridView, ByVal sMno As String) As DataGridViewRow
        Return dgv.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(r) r.Cells("m_no").Value.ToString = sMno)
    End Function

    ''' <summary>The centre's JSON objects (without nested braces) in the named array of center.json.</summary>
    Private Shared Function CenterObjects(ByVal sArray As String) As List(Of String)
        Dim s As String = File.ReadAllText(CENTER_JSON)
        Dim i As Integer = s.IndexOf("""" & sArray & """")
        Dim j As Integer = s.IndexOf("]", s.IndexOf("[", i))
        Return Regex.Matches(s.Substring(i, j - i), "\{[^{}]*\}").Cast(Of Match).Select(Function(m) m.Value).ToList
    End Function

    Private Shared Function JVal(ByVal sObj As String, ByVal sKey As String) As String
        Return Regex.Match(sObj, """" & sKey & """:\s*""?([^"",\r\n]*)").Groups(1).Value
    End Function

    ''' <summary>Runs an action once on the first visible form of the given type (DialogForm: a common dialog's form) that a modal dialog opens.</summary>
    Private Class WhenShown
        Implements IDisposable
        Private WithEvents m_oTimer As New Timer With {.Interval = 200}
        Private ReadOnly m_sType As String
        Private ReadOnly m_oAct As Action(Of Form)
        Private m_bDone As Boolean
        Public Sub New(ByVal sType As String, ByVal oAct As Action(Of Form))
            m_sType = sType
            m_oAct = oAct
            m_oTimer.Start()
        End Sub
        Private Sub Tick_(ByVal sender As Object, ByVal e As EventArgs) Handles m_oTimer.Tick
            If m_bDone Then Return
            For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                If f.GetType().Name = m_sType AndAlso f.Visible Then
                    m_bDone = True
                    m_oAct(f)
                    Return
                End If
            Next
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            m_oTimer.Dispose()
        End Sub
    End Class

    ''' <summary>Inserts the primary manifest and its linked secondary; returns their keys.</summary>
    Private Shared Function InsertLinked() As Integer()
        DeleteLinked()
        Const SQL As String = "INSERT INTO ralbeto.msdata (h_code, j_code, m_kbn, mani_kbn, m_date, m_no, kind_code, name_code, quant, un_code, " &
            "co_code1, sh_code1, s_code, sj_code, s_date, ss_date, u_date, u_tanto, ralbeto_id, web_kbn, com_number1, com_number2, com_number3) " &
            "VALUES (1, 1, 1, 1, @p0, @p1, 2, 1, @p2, 1, 1, 2, @p3, 1, @p4, @p5, @p0, 1, 900000001, 1, @p6, '', '')"
        TestEnv.Exec(SQL, Date.Today.AddDays(-20), MNO_PRIMARY, 1.5D, 1, Date.Today.AddDays(-10), Nothing, "HC-1")
        TestEnv.Exec(SQL, Date.Today.AddDays(-8), MNO_SECOND, 1.2D, 2, Nothing, Date.Today.AddDays(-2), "HC-2")
        Dim iP As Integer = CInt(TestEnv.Scalar("SELECT key_num FROM ralbeto.msdata WHERE m_no = @p0", MNO_PRIMARY))
        Dim iSec As Integer = CInt(TestEnv.Scalar("SELECT key_num FROM ralbeto.msdata WHERE m_no = @p0", MNO_SECOND))
        TestEnv.Exec("INSERT INTO ralbeto.comp_data (KEY_NUM_S, KEY_NUM_T, KEY_NUM_K, ROW_NUM, U_DATE, U_TANTO, ralbeto_id, WEB_KBN) VALUES (@p0, @p1, 0, 1, @p2, 1, 900000001, 1)",
                     iSec, iP, Date.Now)
        Return {iP, iSec}
    End Function

    Private Shared Sub DeleteLinked()
        TestEnv.Exec("DELETE FROM ralbeto.comp_data WHERE KEY_NUM_T IN (SELECT key_num FROM ralbeto.msdata WHERE m_no IN (@p0, @p1))", MNO_PRIMARY, MNO_SECOND)
        TestEnv.Exec("DELETE FROM ralbeto.msdata WHERE m_no IN (@p0, @p1)", MNO_PRIMARY, MNO_SECOND)
    End Sub

    ''' <summary>Opens ＡＳＰ最終処分終了報告 and picks the primary through the search dialog (key range P..P).</summary>
    Private Shared Function NewHimoUpWith(ByVal iKey As Integer, Optional ByVal bDates As Boolean = False) As RALBETO.frmHimoUp
        Dim f As New RALBETO.frmHimoUp With {.SetWebKbn = 9, .SetUserID = 1}
        f.Show()
        TestEnv.Pump()
        Using w As New WhenShown("frmHimoFind", Sub(dlg)
                                                 Ctl(dlg, "numKeySta").Value = iKey
                                                 Ctl(dlg, "numKeyEnd").Value = iKey
                                                 If bDates Then
                                                     Ctl(dlg, "dteMdateSta").Value = Date.Today.AddDays(-30)
                                                     Ctl(dlg, "dteMdateEnd").Value = Date.Today
                                                 End If
                                                 Press(dlg, "btnCancel")          '検索
                                                 Grid(dlg, "dgvMani").Rows(0).Selected = True
                                                 ' no pumping after this: Mono's modal loop must see the dialog close itself
                                                 CType(Ctl(dlg, "btnAgre"), Button).PerformClick()     '決定
                                             End Sub)
            Press(f, "btnFind")
        End Using
        Return f
    End Function

    ''' <summary>Cancels at the centre the reservations the test made for its primary (through removeat.php, as the program does).</summary>
    Private Shared Sub RemoveReservations(ByVal iKey As Integer)
        Dim sIds As String = String.Join(",", CenterObjects("reservations").Where(Function(o) JVal(o, "key_num") = iKey.ToString AndAlso JVal(o, "status") = "0").
                                                  Select(Function(o) JVal(o, "yoyaku_id")))
        If sIds = "" Then Return
        Dim sRet As String = ""
        Using c As New RALBETO.Cls_WebData(9)
            c.DirectPhpOpen(c.GetAspServer & "/removeat.php", "no=" & sIds, sRet)
        End Using
    End Sub
#End Region

    <Fact>
    Public Sub NoticesAreFetchedAndFilteredToTheApprovalOnes()
        Noon()
        Dim f As RALBETO.frmWebNotice = NewNotice()
        Try
            Using d As New Dialogs(DialogResult.OK)
                Fetch(f)
                Assert.Empty(d.Messages)
            End Using
            Dim dgv As DataGridView = Grid(f, "dgvNotice")
            Dim r As DataGridViewRow = RowOf(dgv, "10000000002")
            Assert.Equal("110", r.Cells("NoteCd").Value.ToString)
            Assert.Equal("運搬終了報告修正要請通知", r.Cells("NoteNm").Value)
            Assert.Equal("サンプル産業株式会社", r.Cells("company").Value)
            Assert.Equal("edipass1", r.Cells("EdiPass").Value)
            Dim n As Integer = dgv.Rows.Count
            Assert.True(n >= 3)
            Assert.Equal(n & " / " & n, Ctl(f, "edtCount").Text)

            Ctl(f, "cmbNotice").SelectedIndex = 1        'マニフェスト承認情報のみ
            TestEnv.Pump(100)
            Assert.Equal({"110"}, dgv.Rows.Cast(Of DataGridViewRow).Where(Function(x) x.Visible).Select(Function(x) x.Cells("NoteCd").Value.ToString).Distinct)
            Assert.StartsWith("1 / ", Ctl(f, "edtCount").Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ApprovalReachesJwnetAndASecondAnswerIsRefusedAsDone()
        Noon()
        Dim sBefore As String = JVal(CenterObjects("notices").First(Function(o) JVal(o, "note_no") = "3"), "answer")
        Dim f As RALBETO.frmWebNotice = NewNotice()
        Try
            Using d As New Dialogs(DialogResult.Yes)
                Fetch(f)
                Dim dgv As DataGridView = Grid(f, "dgvNotice")
                dgv.ClearSelection()
                RowOf(dgv, "10000000002").Selected = True
                Press(f, "btnAgre")
                Assert.Equal("ＡＳＰ通知情報: 選択中のマニフェスト全てを承認しますがよろしいですか？", d.Messages(0))
                If sBefore = "0" Then
                    Assert.Equal("ＡＳＰ通知情報: 承認しました", d.Messages(1))
                Else
                    Assert.Contains("すでに承認または否認が行われています", d.Messages(1))
                End If
                Assert.Equal("1", JVal(CenterObjects("notices").First(Function(o) JVal(o, "note_no") = "3"), "answer"))

                d.Messages.Clear()
                Press(f, "btnNone")
                Assert.Equal(2, d.Messages.Count)
                Assert.Contains("該当マニフェストは、すでに承認または否認が行われています", d.Messages(1))
                Assert.Contains("マニフェスト番号：10000000002", d.Messages(1))
                Assert.Contains("EB07022", d.Messages(1))
            End Using
            Assert.Equal("1", JVal(CenterObjects("notices").First(Function(o) JVal(o, "note_no") = "3"), "answer"))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub NoticeListIsPrintedToThePdfPrinter()
        Noon()
        Dim dtStart As Date = Now.AddSeconds(-2)
        Dim sTree As String() = Nothing
        Dim f As RALBETO.frmWebNotice = NewNotice()
        Try
            Using d As New Dialogs(DialogResult.OK)
                Fetch(f)
                Using w1 As New WhenShown("DialogForm", Sub(dlg) CType(dlg.AcceptButton, Button).PerformClick()),
                      w2 As New WhenShown("frmPrintPreviewSO", Sub(prv)
                                                            TestEnv.Pump(1000)
                                                            sTree = CType(Ctl(prv, "treList"), TreeView).Nodes.Cast(Of TreeNode).Select(Function(x) x.Text).ToArray
                                                            CType(Ctl(prv, "tsbPrint"), ToolStripButton).PerformClick()
                                                            CType(Ctl(prv, "tsbClose"), ToolStripButton).PerformClick()
                                                        End Sub)
                    Press(f, "btnPrint")
                End Using
            End Using
            Assert.Contains("3(運搬終了報告修正要請通知)", sTree)
        Finally
            f.Close()
        End Try
        Dim sPdf As String = Nothing
        For i As Integer = 1 To 60
            sPdf = {"/var/spool/cups-pdf/ANONYMOUS", Environment.GetFolderPath(Environment.SpecialFolder.UserProfile) & "/PDF"}.Where(AddressOf Directory.Exists).
                    SelectMany(Function(x) Directory.GetFiles(x, "*.pdf")).FirstOrDefault(Function(x) File.GetLastWriteTime(x) >= dtStart)
            If sPdf IsNot Nothing Then Exit For
            Threading.Thread.Sleep(500)
        Next
        Assert.NotNull(sPdf)
        Assert.StartsWith("%PDF", File.ReadAllText(sPdf).Substring(0, 4))
    End Sub

    <Fact>
    Public Sub SavedNoticeConditionsComeBackOnTheNextOpen()
        Noon()
        Dim f As RALBETO.frmWebNotice = NewNotice()
        Using d As New Dialogs(DialogResult.OK)
            Fetch(f)
        End Using
        f.Close()
        f = NewNotice()
        Try
            Assert.Equal(1, Ctl(f, "cmbInfo").SelectedIndex)
            Assert.Equal(3, Ctl(f, "cmbKind").SelectedIndex)
            Assert.Equal("2025/04/30", Ctl(f, "dteTo").Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub FetchOutsideTheCentresHoursIsRefused()
        TestEnv.SetCenterClock(Date.Today.AddHours(19))
        Dim f As RALBETO.frmWebNotice = NewNotice()
        Try
            Using d As New Dialogs(DialogResult.OK)
                Fetch(f)
                Assert.Contains(d.Messages, Function(m) m.Contains("接続時間外です。"))
            End Using
            Assert.Equal(0, Grid(f, "dgvNotice").Rows.Count)
        Finally
            f.Close()
            Noon()
        End Try
    End Sub

    <Fact>
    Public Sub LinkedManifestsAreFoundAndTheFinalReportAndItsCancelAreReserved()
        Noon()
        Dim iKey As Integer() = InsertLinked()
        Dim f As RALBETO.frmHimoUp = Nothing
        Try
            f = NewHimoUpWith(iKey(0))
            Dim dgv1 As DataGridView = Grid(f, "dgvMani1")
            Assert.Equal(1, dgv1.Rows.Count)
            Assert.Equal(iKey(0), CInt(dgv1.Rows(0).Cells("key_num1").Value))
            Assert.Equal(MNO_PRIMARY, CDec(dgv1.Rows(0).Cells("m_no1").Value))
            Assert.Equal("HC-1", dgv1.Rows(0).Cells("com_number11").Value)
            Dim dgv2 As DataGridView = Grid(f, "dgvMani2")
            Assert.Equal(1, dgv2.Rows.Count)
            Assert.Equal(iKey(1), CInt(dgv2.Rows(0).Cells("key_num2").Value))
            Assert.Equal("最終処分株式会社", dgv2.Rows(0).Cells("s_name2").Value)

            dgv1.Rows(0).Selected = True
            Using d As New Dialogs(DialogResult.OK)
                Press(f, "btnReport")
                Assert.Equal({"ＡＳＰ最終処分報告: 送信予約しました。"}, d.Messages)
                d.Messages.Clear()
                Press(f, "btnCancel")
                Assert.Equal("ＡＳＰ最終処分報告: 送信予約しました。", d.Messages(0))
                Assert.StartsWith("ＡＳＰ最終処分報告: ひも付け設定は解除していません。", d.Messages(1))
            End Using
            f.Close()           'waits for the upload
            f = Nothing

            Dim oRes As List(Of String) = CenterObjects("reservations").Where(Function(o) JVal(o, "key_num") = iKey(0).ToString AndAlso JVal(o, "jwnet_kbn") = "3").ToList
            Assert.Equal({"2000", "2100"}, oRes.Select(Function(o) JVal(o, "report_code")).OrderBy(Function(x) x))
            Assert.All(oRes, Sub(o) Assert.Equal(MNO_PRIMARY, CDec(JVal(o, "jwnet_mno"))))
            ' the linking row went up with the report
            Assert.Contains(File.ReadAllLines("/var/lib/webcenter/m900000001/t32.csv"), Function(l) l.Split(","c).Skip(1).Take(2).SequenceEqual({iKey(1).ToString, iKey(0).ToString}))
        Finally
            If f IsNot Nothing Then f.Close()
            RemoveReservations(iKey(0))
            RemoveReservations(iKey(1))
            DeleteLinked()
        End Try
    End Sub

    <Fact>
    Public Sub SearchSettingsAreSavedOnCloseAndRestoredOnTheNextSearch()
        Noon()
        Dim sOld As String = If(File.Exists(HIMO_XML), File.ReadAllText(HIMO_XML), Nothing)
        Dim iKey As Integer() = InsertLinked()
        Dim f As RALBETO.frmHimoUp = Nothing
        Try
            ' A key range of one key: Mono validates every control when a form closes, so
            ' numKeySta_Validated copies the start into the end before the settings are saved.
            f = NewHimoUpWith(iKey(0), True)
            Assert.Equal(1, Grid(f, "dgvMani1").Rows.Count)
            Dim iSta As Object = Nothing, iEnd As Object = Nothing, sDate As String = ""
            Using w As New WhenShown("frmHimoFind", Sub(dlg)
                                                     iSta = Ctl(dlg, "numKeySta").Value
                                                     iEnd = Ctl(dlg, "numKeyEnd").Value
                                                     sDate = Ctl(dlg, "dteMdateSta").Text & "-" & Ctl(dlg, "dteMdateEnd").Text
                                                     CType(Ctl(dlg, "btnClose"), Button).PerformClick()
                                                 End Sub)
                Press(f, "btnFind")
            End Using
            Assert.Equal(CDec(iKey(0)), CDec(iSta))
            Assert.Equal(CDec(iKey(0)), CDec(iEnd))
            Assert.Equal(Date.Today.AddDays(-30).ToString("yyyy/MM/dd") & "-" & Date.Today.ToString("yyyy/MM/dd"), sDate)
        Finally
            If f IsNot Nothing Then f.Close()
            DeleteLinked()
            If sOld IsNot Nothing Then File.WriteAllText(HIMO_XML, sOld)
        End Try
    End Sub

    <Fact>
    Public Sub ReportOnAPrimaryWithoutLinksIsRefused()
        Noon()
        Dim iKey As Integer() = InsertLinked()
        Dim f As RALBETO.frmHimoUp = Nothing
        Try
            TestEnv.Exec("DELETE FROM ralbeto.comp_data WHERE KEY_NUM_T = @p0", iKey(0))
            f = NewHimoUpWith(iKey(0))
            Assert.Equal(0, Grid(f, "dgvMani2").Rows.Count)
            Grid(f, "dgvMani1").Rows(0).Selected = True
            Using d As New Dialogs(DialogResult.OK)
                Press(f, "btnReport")
                Assert.Equal({"ＡＳＰ最終処分報告: ひも付け登録されていません"}, d.Messages)
            End Using
        Finally
            If f IsNot Nothing Then f.Close()
            DeleteLinked()
        End Try
    End Sub
End Class
