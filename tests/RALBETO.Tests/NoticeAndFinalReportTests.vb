Imports System.Text.RegularExpressions
Imports GrapeCity.Win.Input

''' <summary>
''' ＡＳＰ通知情報 (frmWebNotice: JWNET notices fetched, filtered, approved/rejected) and
''' ＡＳＰ最終処分終了報告 (frmHimoUp with its search dialog frmHimoFind: primary manifests linked
''' to secondaries, final-disposal report and its cancel), run through the forms' own handlers
''' against the database and the web centre stand-in (subscriber 1234567's notices).
''' </summary>
Public Class NoticeAndFinalReportTests
    Inherits ProgramTest

    ''' <summary>
    ''' Path of the centre's JSON state file. CenterObjects reads it so the tests can check the
    ''' notices and reservations the program produced.
    ''' </summary>
    Private Const CENTER_JSON As String = "/var/lib/webcenter/center.json"
    ''' <summary>
    ''' Settings file written by the ＡＳＰ最終処分終了報告 search. The settings test keeps its old text and
    ''' writes it back in Finally, but only if the file existed before the test.
    ''' </summary>
    Private Const HIMO_XML As String = "/var/lib/winpaths/c/Soft/RALBETO/Dat/Setting/SanpaiWebSetting.xml"
    ' the test's own manifests: a primary and the secondary linked to it
    Private Const MNO_PRIMARY As Decimal = 31000000901D
    ''' <summary>
    ''' Fixed manifest numbers, so DeleteLinked can find the test's own msdata rows by m_no even
    ''' after an aborted run.
    ''' </summary>
    Private Const MNO_SECOND As Decimal = 31000000902D

#Region "helpers"
    ''' <summary>
    ''' Clicks the named button, then pumps the message loop with an argument of 100, so that work
    ''' the handler queues runs before the caller asserts.
    ''' </summary>
    Private Shared Sub Press(ByVal f As Form, ByVal sName As String)
        Ctl(Of Button)(f, sName).PerformClick()
        TestEnv.Pump(100)
    End Sub

    ''' <summary>The centre's Japan clock at noon today: inside every service window.</summary>
    Private Shared Sub Noon()
        ' Date.Today.AddHours(12) is 12:00 today. FetchOutsideTheCentresHoursIsRefused moves the
        ' clock to 19:00 and calls Noon in its Finally, so later tests are not left outside the
        ' hours.
        TestEnv.SetCenterClock(Date.Today.AddHours(12))
    End Sub

    ''' <summary>
    ''' The form is shown and pumped before it is returned, so its Load has run and restored any
    ''' saved conditions, which SavedNoticeConditionsComeBackOnTheNextOpen depends on. Callers must
    ''' Close it.
    ''' </summary>
    Private Shared Function NewNotice() As RALBETO.frmWebNotice
        Dim f As New RALBETO.frmWebNotice With {.SetWebKbn = 9, .SetUserID = 1}
        f.Show()
        TestEnv.Pump()
        Return f
    End Function

    ''' <summary>Fetches subscriber 1234567's notices of April 2025 (read ones included, every kind) as its own company.</summary>
    Private Shared Sub Fetch(ByVal f As RALBETO.frmWebNotice, Optional ByVal bOwn As Boolean = True)
        ' Index 1 of cmbInfo and index 3 of cmbKind are the values
        ' SavedNoticeConditionsComeBackOnTheNextOpen expects to find again after the form is
        ' reopened.
        Ctl(Of Combo)(f, "cmbInfo").SelectedIndex = 1            '照会済み含む
        Ctl(Of Combo)(f, "cmbKind").SelectedIndex = 3            '全ての通知
        Ctl(Of [Date])(f, "dteFrom").Value = #4/1/2025#
        Ctl(Of [Date])(f, "dteTo").Value = #4/30/2025#
        ' With bOwn False the radio buttons are left as they are. ProxyFetch relies on rbnDairi
        ' having been checked by picking a company.
        If bOwn Then Ctl(Of RadioButton)(f, "rbnJisya").Checked = True
        Press(f, "btnFind")
    End Sub

    ''' <summary>
    ''' Compares the text of each row's m_no cell and returns Nothing when no row matches. A row
    ''' whose m_no value is Nothing would throw on ToString.
    ''' </summary>
    Private Shared Function RowOf(ByVal dgv As DataGridView, ByVal sMno As String) As DataGridViewRow
        Return dgv.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(r) r.Cells("m_no").Value.ToString = sMno)
    End Function

    ''' <summary>The centre's JSON objects (without nested braces) in the named array of center.json.</summary>
    Private Shared Function CenterObjects(ByVal sArray As String) As List(Of String)
        Dim s As String = File.ReadAllText(CENTER_JSON)
        ' Takes the first occurrence of the quoted array name. If the name is missing, i is -1 and
        ' the IndexOf below throws.
        Dim i As Integer = s.IndexOf("""" & sArray & """")
        ' The array is taken to end at the first "]" after its "[", so a "]" inside a string value
        ' would cut it short.
        Dim j As Integer = s.IndexOf("]", s.IndexOf("[", i))
        ' The pattern matches only braces that contain no other braces, so each match is one flat
        ' object. An object that holds a nested object is skipped.
        Return Regex.Matches(s.Substring(i, j - i), "\{[^{}]*\}").Cast(Of Match).Select(Function(m) m.Value).ToList
    End Function

    Private Shared Function JVal(ByVal sObj As String, ByVal sKey As String) As String
        ' Captures the value after "key": up to the next quote, comma or line break, whether or
        ' not it is quoted. For example, "status": "0" gives 0 and "key_num": 42, gives 42. A
        ' missing key gives an empty string. The leading quote in the pattern stops "no" from
        ' matching "note_no".
        Return Regex.Match(sObj, """" & sKey & """:\s*""?([^"",\r\n]*)").Groups(1).Value
    End Function

    ''' <summary>Inserts the primary manifest and its linked secondary; returns their keys.</summary>
    Private Shared Function InsertLinked() As Integer()
        ' Rows left by an earlier run are removed first. Duplicated m_no values would make the
        ' key_num lookups below pick an arbitrary row.
        DeleteLinked()
        ' Parameters: @p0 is both m_date and u_date, @p1 m_no, @p2 quant, @p3 s_code, @p4 s_date,
        ' @p5 ss_date and @p6 com_number1.
        Const SQL As String = "INSERT INTO ralbeto.msdata (h_code, j_code, m_kbn, mani_kbn, m_date, m_no, kind_code, name_code, quant, un_code, " &
            "co_code1, sh_code1, s_code, sj_code, s_date, ss_date, u_date, u_tanto, ralbeto_id, web_kbn, com_number1, com_number2, com_number3) " &
            "VALUES (1, 1, 1, 1, @p0, @p1, 2, 1, @p2, 1, 1, 2, @p3, 1, @p4, @p5, @p0, 1, 900000001, 1, @p6, '', '')"
        ' The primary gets s_code 1 and an s_date with no ss_date. The secondary gets s_code 2 and
        ' only an ss_date. "HC-1" is checked later in the com_number11 column.
        TestEnv.Exec(SQL, Date.Today.AddDays(-20), MNO_PRIMARY, 1.5D, 1, Date.Today.AddDays(-10), Nothing, "HC-1")
        TestEnv.Exec(SQL, Date.Today.AddDays(-8), MNO_SECOND, 1.2D, 2, Nothing, Date.Today.AddDays(-2), "HC-2")
        ' key_num is not among the inserted columns, so it is read back by m_no after the insert.
        Dim iP As Integer = CInt(TestEnv.Scalar("SELECT key_num FROM ralbeto.msdata WHERE m_no = @p0", MNO_PRIMARY))
        Dim iSec As Integer = CInt(TestEnv.Scalar("SELECT key_num FROM ralbeto.msdata WHERE m_no = @p0", MNO_SECOND))
        ' KEY_NUM_S holds the secondary and KEY_NUM_T the primary. The t32.csv check expects the
        ' same order in its second and third fields, and ReportOnAPrimaryWithoutLinksIsRefused
        ' deletes this row by KEY_NUM_T.
        TestEnv.Exec("INSERT INTO ralbeto.comp_data (KEY_NUM_S, KEY_NUM_T, KEY_NUM_K, ROW_NUM, U_DATE, U_TANTO, ralbeto_id, WEB_KBN) VALUES (@p0, @p1, 0, 1, @p2, 1, 900000001, 1)",
                     iSec, iP, Date.Now)
        ' Index 0 is the primary and index 1 is the secondary. Every caller depends on this order.
        Return {iP, iSec}
    End Function

    Private Shared Sub DeleteLinked()
        ' The comp_data rows are found through msdata, so this delete must run before the msdata
        ' rows are gone, or the subquery would match nothing.
        TestEnv.Exec("DELETE FROM ralbeto.comp_data WHERE KEY_NUM_T IN (SELECT key_num FROM ralbeto.msdata WHERE m_no IN (@p0, @p1))", MNO_PRIMARY, MNO_SECOND)
        TestEnv.Exec("DELETE FROM ralbeto.msdata WHERE m_no IN (@p0, @p1)", MNO_PRIMARY, MNO_SECOND)
    End Sub

    ''' <summary>Opens ＡＳＰ最終処分終了報告 and picks the primary through the search dialog (key range P..P).</summary>
    Private Shared Function NewHimoUpWith(ByVal iKey As Integer, Optional ByVal bDates As Boolean = False) As RALBETO.frmHimoUp
        Dim f As New RALBETO.frmHimoUp With {.SetWebKbn = 9, .SetUserID = 1}
        f.Show()
        TestEnv.Pump()
        ' The handler answers only frmHimoFind and returns False for any other dialog.
        Using w As New Dialogs(DialogResult.OK, Function(dlg)
                                                    If Not TypeOf dlg Is RALBETO.frmHimoFind Then Return False
                                                    Ctl(Of Number)(dlg, "numKeySta").Value = iKey
                                                    ' Setting the start and end of the key range to the
                                                    ' same key limits the search to the test's primary.
                                                    Ctl(Of Number)(dlg, "numKeyEnd").Value = iKey
                                                    If bDates Then
                                                        Ctl(Of [Date])(dlg, "dteMdateSta").Value = Date.Today.AddDays(-30)
                                                        Ctl(Of [Date])(dlg, "dteMdateEnd").Value = Date.Today
                                                    End If
                                                    ' The search itself runs on the button named
                                                    ' btnCancel.
                                                    Press(dlg, "btnCancel")          '検索
                                                    ' Rows(0) assumes the search found at least one
                                                    ' manifest.
                                                    Ctl(Of DataGridView)(dlg, "dgvMani").Rows(0).Selected = True
                                                    ' no pumping after this: Mono's modal loop must see the dialog close itself
                                                    Ctl(Of Button)(dlg, "btnAgre").PerformClick()     '決定
                                                    Return True
                                                End Function)
            ' btnFind opens frmHimoFind. Its handler must be in place before the click, so the
            ' click sits inside the Using.
            Press(f, "btnFind")
        End Using
        Return f
    End Function

    ''' <summary>Cancels at the centre the reservations the test made for its primary (through removeat.php, as the program does).</summary>
    Private Shared Sub RemoveReservations(ByVal iKey As Integer)
        ' Keeps the reservations for this key whose status is "0" and joins their yoyaku_id values
        ' with commas, e.g. "5,7". That list is the no= argument of removeat.php.
        Dim sIds As String = String.Join(",", CenterObjects("reservations").Where(Function(o) JVal(o, "key_num") = iKey.ToString AndAlso JVal(o, "status") = "0").
                                                  Select(Function(o) JVal(o, "yoyaku_id")))
        ' With nothing pending, no request is sent.
        If sIds = "" Then Return
        Dim sRet As String = ""
        Using c As New RALBETO.Cls_WebData(9)
            ' The reply lands in sRet and is not checked.
            c.DirectPhpOpen(c.GetAspServer & "/removeat.php", "no=" & sIds, sRet)
        End Using
    End Sub

    ''' <summary>JWNET's answer to notice 3 (subscriber 1234567's 110 on 10000000002): 0 none yet, 1 approved.</summary>
    Private Shared Function Answer3() As String
        ' First throws if the centre has no notice 3, which makes the failure obvious.
        Return JVal(CenterObjects("notices").First(Function(o) JVal(o, "note_no") = "3"), "answer")
    End Function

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
            Dim dgv As DataGridView = Ctl(Of DataGridView)(f, "dgvNotice")
            Dim r As DataGridViewRow = RowOf(dgv, "10000000002")
            Assert.Equal("110", r.Cells("NoteCd").Value.ToString)
            Assert.Equal("運搬終了報告修正要請通知", r.Cells("NoteNm").Value)
            Assert.Equal("サンプル産業株式会社", r.Cells("company").Value)
            Assert.Equal("edipass1", r.Cells("EdiPass").Value)
            Dim n As Integer = dgv.Rows.Count
            ' Other notices may exist as well, so only a lower bound is asserted. With nothing
            ' filtered, edtCount reads "n / n".
            Assert.True(n >= 3)
            Assert.Equal(n & " / " & n, Ctl(Of Edit)(f, "edtCount").Text)
            ' 印刷, page 1 of the list as a page range.
            Assert.Contains("10000000002", TestEnv.PrintList(Ctl(Of Button)(f, "btnPrint"), {1, 1}))

            Ctl(Of Combo)(f, "cmbNotice").SelectedIndex = 1        'マニフェスト承認情報のみ
            TestEnv.Pump(100)
            ' The filter hides rows by setting Visible rather than removing them, so only the
            ' visible rows are compared, and Distinct collapses them to code 110.
            Assert.Equal({"110"}, dgv.Rows.Cast(Of DataGridViewRow).Where(Function(x) x.Visible).Select(Function(x) x.Cells("NoteCd").Value.ToString).Distinct)
            ' The count reads visible rows over the total, e.g. "1 / 4".
            Assert.StartsWith("1 / ", Ctl(Of Edit)(f, "edtCount").Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ApprovalReachesJwnetAndASecondAnswerIsRefusedAsDone()
        Noon()
        ' Requires notice 3 to be still unanswered at the centre before the approval.
        Assert.Equal("0", Answer3())
        Dim f As RALBETO.frmWebNotice = NewNotice()
        Try
            Using d As New Dialogs(DialogResult.Yes)
                Fetch(f)
                Dim dgv As DataGridView = Ctl(Of DataGridView)(f, "dgvNotice")
                ' Approval applies to every selected row, so the selection is cleared and only one
                ' row is selected.
                dgv.ClearSelection()
                RowOf(dgv, "10000000002").Selected = True
                Press(f, "btnAgre")
                Assert.Equal({"ＡＳＰ通知情報: 選択中のマニフェスト全てを承認しますがよろしいですか？", "ＡＳＰ通知情報: 承認しました"}, d.Messages)
                Assert.Equal("1", Answer3())

                d.Messages.Clear()
                ' A second answer on the same manifest, here btnNone, is refused by the centre.
                ' The second message carries the manifest number and code EB07022, and the stored
                ' answer stays "1".
                Press(f, "btnNone")
                Assert.Equal(2, d.Messages.Count)
                Assert.Contains("該当マニフェストは、すでに承認または否認が行われています", d.Messages(1))
                Assert.Contains("マニフェスト番号：10000000002", d.Messages(1))
                Assert.Contains("EB07022", d.Messages(1))
            End Using
            Assert.Equal("1", Answer3())
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SavedNoticeConditionsComeBackOnTheNextOpen()
        Noon()
        Dim f As RALBETO.frmWebNotice = NewNotice()
        Using d As New Dialogs(DialogResult.OK)
            Fetch(f)
        End Using
        f.Close()
        ' The new form's Load restores the conditions saved when the first one closed. dteTo then
        ' shows yyyy/MM/dd text.
        f = NewNotice()
        Try
            Assert.Equal(1, Ctl(Of Combo)(f, "cmbInfo").SelectedIndex)
            Assert.Equal(3, Ctl(Of Combo)(f, "cmbKind").SelectedIndex)
            Assert.Equal("2025/04/30", Ctl(Of [Date])(f, "dteTo").Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub FetchOutsideTheCentresHoursIsRefused()
        ' 19:00 on the centre clock lies after its closing hour, so the fetch returns no rows.
        TestEnv.SetCenterClock(Date.Today.AddHours(19))
        Dim f As RALBETO.frmWebNotice = NewNotice()
        Try
            Using d As New Dialogs(DialogResult.OK)
                Fetch(f)
                Assert.Contains(d.Messages, Function(m) m.Contains("接続時間外です。") AndAlso m.Contains("９：００～１８：００"))
            End Using
            Assert.Equal(0, Ctl(Of DataGridView)(f, "dgvNotice").Rows.Count)
        Finally
            f.Close()
            Noon()
        End Try
    End Sub

    <Fact>
    Public Sub ProxyFetchTakesTheSubscriberOfTheCompanyPicked()
        Noon()
        Dim f As RALBETO.frmWebNotice = NewNotice()
        Try
            Dim cmb As Combo = Ctl(Of Combo)(f, "cmbCompany")
            ' Selects the company whose value is "1". Picking a company switches the form to
            ' rbnDairi, which Fetch(f, False) then leaves alone.
            cmb.SelectedIndex = cmb.FindStringExact("1", -1, TargetMember.Value)
            Assert.True(Ctl(Of RadioButton)(f, "rbnDairi").Checked)
            ' No result is given, so the test expects no message at all, and Assert.Empty fails on
            ' any.
            Using d As New Dialogs()
                Fetch(f, False)
                Assert.Empty(d.Messages)
            End Using
            Assert.NotNull(RowOf(Ctl(Of DataGridView)(f, "dgvNotice"), "10000000002"))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub LinkedManifestsAreFoundAndTheFinalReportAndItsCancelAreReserved()
        Noon()
        Dim iKey As Integer() = InsertLinked()
        Dim f As RALBETO.frmHimoUp = Nothing
        Try
            f = NewHimoUpWith(iKey(0))
            Dim dgv1 As DataGridView = Ctl(Of DataGridView)(f, "dgvMani1")
            Assert.Equal(1, dgv1.Rows.Count)
            Assert.Equal(iKey(0), CInt(dgv1.Rows(0).Cells("key_num1").Value))
            Assert.Equal(MNO_PRIMARY, CDec(dgv1.Rows(0).Cells("m_no1").Value))
            Assert.Equal("HC-1", dgv1.Rows(0).Cells("com_number11").Value)
            Dim dgv2 As DataGridView = Ctl(Of DataGridView)(f, "dgvMani2")
            Assert.Equal(1, dgv2.Rows.Count)
            Assert.Equal(iKey(1), CInt(dgv2.Rows(0).Cells("key_num2").Value))
            Assert.Equal("最終処分株式会社", dgv2.Rows(0).Cells("s_name2").Value)

            ' The report and its cancel act on the selected primary row.
            dgv1.Rows(0).Selected = True
            Using d As New Dialogs(DialogResult.OK)
                Press(f, "btnReport")
                Assert.Equal({"ＡＳＰ最終処分報告: 送信予約しました。"}, d.Messages)
                d.Messages.Clear()
                ' The cancel is reserved as well. Its second message says the link setting was not
                ' released.
                Press(f, "btnCancel")
                Assert.Equal("ＡＳＰ最終処分報告: 送信予約しました。", d.Messages(0))
                Assert.StartsWith("ＡＳＰ最終処分報告: ひも付け設定は解除していません。", d.Messages(1))
            End Using
            ' f is set to Nothing after Close so the Finally does not close it a second time.
            f.Close()           'waits for the upload
            f = Nothing

            ' Picks this primary's reservations with jwnet_kbn 3. Sorted, their report codes are
            ' 2000 and 2100, one for the report and one for its cancel.
            Dim oRes As List(Of String) = CenterObjects("reservations").Where(Function(o) JVal(o, "key_num") = iKey(0).ToString AndAlso JVal(o, "jwnet_kbn") = "3").ToList
            Assert.Equal({"2000", "2100"}, oRes.Select(Function(o) JVal(o, "report_code")).OrderBy(Function(x) x))
            Assert.All(oRes, Sub(o) Assert.Equal(MNO_PRIMARY, CDec(JVal(o, "jwnet_mno"))))
            ' the linking row went up with the report
            Assert.Contains(File.ReadAllLines("/var/lib/webcenter/m900000001/t32.csv"), Function(l) l.Split(","c).Skip(1).Take(2).SequenceEqual({iKey(1).ToString, iKey(0).ToString}))
        Finally
            If f IsNot Nothing Then f.Close()
            ' Pending reservations for both keys are removed at the centre, then the rows in the
            ' database.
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
            Assert.Equal(1, Ctl(Of DataGridView)(f, "dgvMani1").Rows.Count)
            ' These variables are filled inside the dialog handler, which captures them, and are
            ' read after the dialog has closed.
            Dim iSta As Object = Nothing, iEnd As Object = Nothing, sDate As String = ""
            Using w As New Dialogs(DialogResult.OK, Function(dlg)
                                                        If Not TypeOf dlg Is RALBETO.frmHimoFind Then Return False
                                                        iSta = Ctl(Of Number)(dlg, "numKeySta").Value
                                                        iEnd = Ctl(Of Number)(dlg, "numKeyEnd").Value
                                                        sDate = Ctl(Of [Date])(dlg, "dteMdateSta").Text & "-" & Ctl(Of [Date])(dlg, "dteMdateEnd").Text
                                                        ' The dialog is closed without a search, so the
                                                        ' values read above are the ones it restored from
                                                        ' the saved settings.
                                                        Ctl(Of Button)(dlg, "btnClose").PerformClick()
                                                        Return True
                                                    End Function)
                Press(f, "btnFind")
            End Using
            Assert.Equal(CDec(iKey(0)), CDec(iSta))
            Assert.Equal(CDec(iKey(0)), CDec(iEnd))
            Assert.Equal(Date.Today.AddDays(-30).ToString("yyyy/MM/dd") & "-" & Date.Today.ToString("yyyy/MM/dd"), sDate)
        Finally
            If f IsNot Nothing Then f.Close()
            DeleteLinked()
            ' The file is written back only if it existed before the test.
            If sOld IsNot Nothing Then File.WriteAllText(HIMO_XML, sOld)
        End Try
    End Sub

    <Fact>
    Public Sub ReportOnAPrimaryWithoutLinksIsRefused()
        Noon()
        Dim iKey As Integer() = InsertLinked()
        Dim f As RALBETO.frmHimoUp = Nothing
        Try
            ' Only the link is removed, so the primary is still found but the secondary grid stays
            ' empty and the report is refused.
            TestEnv.Exec("DELETE FROM ralbeto.comp_data WHERE KEY_NUM_T = @p0", iKey(0))
            f = NewHimoUpWith(iKey(0))
            Assert.Equal(0, Ctl(Of DataGridView)(f, "dgvMani2").Rows.Count)
            Ctl(Of DataGridView)(f, "dgvMani1").Rows(0).Selected = True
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
