Imports System.Net
Imports System.Text

''' <summary>
''' The upload and settings screens: frmAllUpload, frmWebUpload, frmWebInfo, frmWebSetting and
''' frmWebDataDel, run as the start opens them (kind 9) against the web centre stand-in, which then
''' holds the rows for member 900000001 (m900000001/t&lt;table&gt;.csv in its state folder).
''' </summary>
Public Class UploadAndSettingsTests
    Inherits ProgramTest

    ''' <summary>
    ''' Table number and ".csv" are appended to this prefix, so table 12 reads the file ending in
    ''' "t12.csv" in member 900000001's folder.
    ''' </summary>
    Private Const CENTER As String = "/var/lib/webcenter/m900000001/t"
    ' A code of these tests' own in m101 (産業廃棄物種類, table 12 at the centre).
    Private Const KIND As Integer = 9104

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts with the centre's clock at
    ''' noon today, inside the hours an upload needs.
    ''' </summary>
    Public Sub New()
        ' Uploads need the centre's service hours.
        TestEnv.SetCenterClock(Date.Today.AddHours(12))
    End Sub

    ''' <summary>The rows the centre holds for member 900000001 in table iTb.</summary>
    Private Shared Function CenterRows(ByVal iTb As Integer) As List(Of String())
        Dim sFile As String = CENTER & iTb & ".csv"
        ' A table the centre has not written yet counts as empty, so a wait for a row to be gone
        ' succeeds at once.
        If Not File.Exists(sFile) Then Return New List(Of String())
        ' Blank lines are dropped and each remaining line is split at every comma, so r(0) is the
        ' row's key and r(3) its fourth field.
        Return File.ReadAllLines(sFile, Encoding.UTF8).Where(Function(s) s <> "").Select(Function(s) s.Split(","c)).ToList()
    End Function

    ''' <summary>Edi_UpLoad sends in a background thread: waits (up to 30 s) until a row of the centre's table matches (or, bThere False, none does).</summary>
    Private Shared Function WaitCenter(ByVal iTb As Integer, ByVal fRow As Func(Of String(), Boolean), Optional ByVal bThere As Boolean = True) As Boolean
        ' The deadline is 30 seconds from the first poll, with a pause between reads.
        Dim dtEnd As Date = Now.AddSeconds(30)
        Do
            ' The file is read again on every pass; comparing "any row matches" with bThere lets
            ' the same loop wait for a row to appear or to go.
            If CenterRows(iTb).Exists(Function(r) fRow(r)) = bThere Then Return True
            TestEnv.Pump(200)
        Loop While Now < dtEnd
        ' False only when the deadline passes with the state still unmet; the caller's Assert.True
        ' then fails.
        Return False
    End Function

    ''' <summary>Clean-up: UseDataDel.php (the call frmWebDataDel makes) drops a row of ours at the centre.</summary>
    Private Shared Sub CenterDelete(ByVal iTb As Integer, ByVal sKey As String)
        Using wc As New WebClient
            ' The body is sent as form fields: member id, password, table number and key.
            wc.Headers(HttpRequestHeader.ContentType) = "application/x-www-form-urlencoded"
            ' The response text is not checked; this call only removes what a test left at the
            ' centre.
            wc.UploadString("https://www4.datahost.example/UseDataDel.php", "ralbeto_id=900000001&pass=pass0001&table=" & iTb & "&key=" & sKey)
        End Using
    End Sub

    Private Shared Sub InsertKind(ByVal sName As String)
        ' Deleting first stops a row left by an earlier run from clashing with the insert of the
        ' same kind_code.
        TestEnv.Exec("DELETE FROM ralbeto.m101 WHERE kind_code = @p0", KIND)
        ' @p1 fills both name and name_tekiyo; RALBETO_ID ties the row to the member whose centre
        ' files are read.
        TestEnv.Exec("INSERT INTO ralbeto.m101 (kind_code, mkind_code, kbn, name, name_tekiyo, learn_cnt, u_date, u_tanto, RALBETO_ID, EDI_KIND, WEB_KBN) " &
                     "VALUES (@p0, 1, 0, @p1, @p1, 0, @p2, 1, 900000001, '0200', 1)", KIND, sName, #2025/04/01#)
    End Sub

    <Fact>
    Public Sub AllUploadSendsTheTickedMasters()
        ' Each test gives the kind its own name, so a wait can tell which upload put the row
        ' there.
        InsertKind("試験くず甲")
        Try
            Using f As New RALBETO.frmAllUpload With {.SetWebKbn = 9}
                f.Show()
                ' Pumping after Show lets the form finish loading before its controls are read or
                ' clicked.
                TestEnv.Pump()
                ' With every box cleared, only the two masters ticked below are sent, which is why
                ' the label must read "2 / 2".
                Ctl(Of Button)(f, "btnAlloff").PerformClick()
                Ctl(Of CheckBox)(f, "chkM01").Checked = True
                ' 廃棄物種類 (m101) ticked last: its rows used to wait for a next master that never came.
                Ctl(Of CheckBox)(f, "chkM101").Checked = True
                Using d As New Dialogs(DialogResult.Yes)
                    Ctl(Of Button)(f, "btnRun").PerformClick()
                    TestEnv.Pump()
                    Assert.Contains("ＡＳＰ一括アップロード: 登録できました。", d.Messages)
                End Using
                ' The label shows done / total, so both ticked masters went through.
                Assert.Equal("2 / 2", Ctl(Of Label)(f, "LblMain").Text)
                ' The kind (the last ticked master) and the company with its Japanese name (column 3 of m01).
                Assert.True(WaitCenter(12, Function(r) r(0) = KIND.ToString AndAlso r(3) = "試験くず甲"))
                Assert.True(WaitCenter(1, Function(r) r(0) = "1" AndAlso r(2) = "サンプル産業株式会社"))
            End Using
        Finally
            ' This runs even when an assertion failed, so neither the database nor the centre
            ' keeps the test kind.
            TestEnv.Exec("DELETE FROM ralbeto.m101 WHERE kind_code = @p0", KIND)
            CenterDelete(12, KIND.ToString)
        End Try
    End Sub

    <Fact>
    Public Sub WebUploadListsATableAndSendsTheSelectedRow()
        InsertKind("試験くず乙")
        Try
            Using f As RALBETO.frmWebUpload = TestEnv.OpenWebUpload(RALBETO.ClsMasterKey.EndKey.M101)
                Dim dgv As DataGridView = Ctl(Of DataGridView)(f, "dgvTable")
                ' Single throws unless exactly one listed row has this code, so it also checks for
                ' duplicates.
                Dim oRow As DataGridViewRow = dgv.Rows.Cast(Of DataGridViewRow).Single(Function(r) CInt(r.Cells("コード").Value) = KIND)
                Assert.Equal("試験くず乙", oRow.Cells("名称").Value)
                ' Clearing the selection first leaves our row as the only one selected when 更新 is
                ' clicked.
                dgv.ClearSelection()
                oRow.Selected = True
                ' An Escape pressed before (e.g. to close a list) does not stop the upload.
                DownloadTests.Run(f, "frmWebUpload_KeyDown", f, New KeyEventArgs(Keys.Escape))
                Using d As New Dialogs
                    Ctl(Of Button)(f, "btnUpdate").PerformClick()
                    TestEnv.Pump()
                    ' Assert.Equal on the array requires exactly this one message and no other.
                    Assert.Equal({"ＡＳＰアップロード: 登録できました。"}, d.Messages)
                End Using
                Assert.True(WaitCenter(12, Function(r) r(0) = KIND.ToString AndAlso r(3) = "試験くず乙"))
            End Using
        Finally
            TestEnv.Exec("DELETE FROM ralbeto.m101 WHERE kind_code = @p0", KIND)
            CenterDelete(12, KIND.ToString)
        End Try
    End Sub

    <Fact>
    Public Sub WebInfoAddsChangesAndDeletesANotice()
        ' Six hex digits make the notice unique, so the LIKE prefix queries only see this run's
        ' rows.
        Dim sInfo As String = "試験のお知らせ" & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' The key stays 0 until the notice is saved, so Finally calls the centre only once a key
        ' is known.
        Dim iKey As Integer = 0
        Try
            Using f As New RALBETO.frmWebInfo With {.SetWebKbn = 9}
                f.Show()
                TestEnv.Pump()
                Ctl(Of Control)(f, "edtInfo").Text = sInfo
                Ctl(Of Control)(f, "edtAddress").Text = "https://www.example.com/info"
                Using d As New Dialogs(DialogResult.Yes)
                    Ctl(Of Button)(f, "btnUpdate").PerformClick()
                    TestEnv.Pump()
                    Assert.Contains("ＡＳＰお知らせ: 登録できました。", d.Messages)
                End Using
                ' auto_num of the saved row is the key the centre puts in column 0 of table 29.
                iKey = CInt(TestEnv.Scalar("SELECT auto_num FROM ralbeto.web_info WHERE information = @p0", sInfo))
                Assert.Equal(900000001, CInt(TestEnv.Scalar("SELECT ralbeto_id FROM ralbeto.web_info WHERE auto_num = @p0", iKey)))
                Assert.True(WaitCenter(29, Function(r) r(0) = iKey.ToString AndAlso r(2) = sInfo AndAlso r(3) = "https://www.example.com/info"))

                ' A second 登録 changes the notice just saved (it used to add another).
                Ctl(Of Control)(f, "edtInfo").Text = sInfo & "（訂正）"
                Using d As New Dialogs(DialogResult.Yes)
                    Ctl(Of Button)(f, "btnUpdate").PerformClick()
                    TestEnv.Pump()
                End Using
                ' The prefix matches both the first and the corrected text, so a count of 1 shows
                ' the second save changed the row instead of adding one.
                Assert.Equal(1, CInt(TestEnv.Scalar("SELECT COUNT(*) FROM ralbeto.web_info WHERE information LIKE @p0", sInfo & "%")))
                Assert.Equal(sInfo & "（訂正）", TestEnv.Scalar("SELECT information FROM ralbeto.web_info WHERE auto_num = @p0", iKey))
                Assert.True(WaitCenter(29, Function(r) r(0) = iKey.ToString AndAlso r(2) = sInfo & "（訂正）"))

                Using d As New Dialogs(DialogResult.Yes)
                    Ctl(Of Button)(f, "btnDelete").PerformClick()
                    TestEnv.Pump()
                    Assert.Contains("ＡＳＰお知らせ: 削除できました。", d.Messages)
                End Using
                Assert.Equal(0, CInt(TestEnv.Scalar("SELECT COUNT(*) FROM ralbeto.web_info WHERE auto_num = @p0", iKey)))
                ' Passing False makes WaitCenter wait until no row with this key is left.
                Assert.True(WaitCenter(29, Function(r) r(0) = iKey.ToString, False))
                ' 登録 right after the delete finds no notice to change and saves nothing.
                Using d As New Dialogs(DialogResult.Yes)
                    Ctl(Of Button)(f, "btnUpdate").PerformClick()
                    TestEnv.Pump()
                End Using
                Assert.Equal(0, CInt(TestEnv.Scalar("SELECT COUNT(*) FROM ralbeto.web_info WHERE information LIKE @p0", sInfo & "%")))
            End Using
        Finally
            ' The prefix also catches the corrected text, so every row of this run is removed.
            TestEnv.Exec("DELETE FROM ralbeto.web_info WHERE information LIKE @p0", sInfo & "%")
            If iKey > 0 Then CenterDelete(29, iKey.ToString)
        End Try
    End Sub

    <Fact>
    Public Sub WebSettingShowsAndSavesTheSettings()
        ' The screen writes this settings file; the test checks that it exists after the save.
        Const SETTING_REAL As String = "/var/lib/winpaths/c/Soft/RALBETO/Dat/Setting/WebRealTime.xml"
        Dim iNos As Integer() = {10, 11, 12, 15, 16}
        Dim sOld As New Dictionary(Of Integer, Object)
        For Each iNo As Integer In iNos
            ' A Nothing here marks a code row that did not exist, and Finally then deletes it
            ' instead of restoring a value.
            sOld(iNo) = TestEnv.Scalar("SELECT code_name FROM ralbeto.ralbeto_code WHERE code_id = 1001 AND code_no = @p0", iNo)
        Next
        ' This records whether the file existed before, so Finally deletes it only if this test
        ' created it.
        Dim bReal As Boolean = File.Exists(SETTING_REAL)
        Try
            Using f As New RALBETO.frmWebSetting
                f.Show()
                TestEnv.Pump()
                ' The JWNET construction-waste codes (1013) are shown as a comma list.
                Dim oEdt As Control = Ctl(Of Control)(f, "edtJwnetKind")
                Dim sShown As String = oEdt.Text
                ' Splitting an empty string gives one element, so empty text is counted as 0;
                ' "1,2,3" would count 3 against three non-zero 1013 rows.
                Assert.Equal(CInt(TestEnv.Scalar("SELECT COUNT(*) FROM ralbeto.ralbeto_code WHERE code_id = 1013 AND code_no <> 0")),
                             If(sShown = "", 0, sShown.Split(","c).Length))

                Ctl(Of RadioButton)(f, "rbnRealOn").Checked = True
                Ctl(Of RadioButton)(f, "rbnLastOn").Checked = True
                ' 9901 is appended as a new code; an empty list becomes just "9901".
                oEdt.Text = If(sShown = "", "9901", sShown & ",9901")
                Using d As New Dialogs
                    Ctl(Of Button)(f, "btnOK").PerformClick()
                    TestEnv.Pump()
                    Assert.Equal({"確認: 設定を変更しました。"}, d.Messages)
                End Using
            End Using
            ' One of the saved flags is read back through the program's own accessor.
            Assert.Equal("1", RALBETO.CSmsdb.GetRalbetoCode(1001, 15, 1))
            Assert.Equal(1, CInt(TestEnv.Scalar("SELECT COUNT(*) FROM ralbeto.ralbeto_code WHERE code_id = 1013 AND code_no = 9901")))
            ' The settings file must exist after the save.
            Assert.True(File.Exists(SETTING_REAL))

            ' Opened again, the screen shows what was saved.
            Using f As New RALBETO.frmWebSetting
                f.Show()
                TestEnv.Pump()
                ' A new instance of the screen must load the saved choices, not keep them from the
                ' first one.
                Assert.True(Ctl(Of RadioButton)(f, "rbnLastOn").Checked)
                Assert.True(Ctl(Of RadioButton)(f, "rbnRealOn").Checked)
                Assert.EndsWith(",9901", Ctl(Of Control)(f, "edtJwnetKind").Text)
            End Using
        Finally
            TestEnv.Exec("DELETE FROM ralbeto.ralbeto_code WHERE code_id = 1013 AND code_no = 9901")
            For Each iNo As Integer In iNos
                If sOld(iNo) Is Nothing Then
                    TestEnv.Exec("DELETE FROM ralbeto.ralbeto_code WHERE code_id = 1001 AND code_no = @p0", iNo)
                Else
                    TestEnv.Exec("UPDATE ralbeto.ralbeto_code SET code_name = @p1 WHERE code_id = 1001 AND code_no = @p0", iNo, sOld(iNo))
                End If
            Next
            ' A file that was there before the test is kept.
            If Not bReal AndAlso File.Exists(SETTING_REAL) Then File.Delete(SETTING_REAL)
        End Try
    End Sub

    <Fact>
    Public Sub WebDataDelRefusesAWrongPasswordAndDeletesWithTheRightOne()
        ' This key marks the test's row in table 24 for every check and for the clean-up.
        Const KEY As Integer = 987604
        ' A manifest row of ours at the centre (table 24), sent the program's way without a send reservation.
        Using w As New RALBETO.Cls_WebData(9)
            Dim t As New RALBETO.dsAspData.msdataDataTable
            Dim r As RALBETO.dsAspData.msdataRow = t.NewmsdataRow()
            r.key_num = KEY
            t.AddmsdataRow(r)
            ' Edi_ReUpdate only queues the row; nothing reaches the centre until Edi_UpLoad.
            Assert.True(w.Edi_ReUpdate(r, 24, 1, 1, True, False))
            w.Edi_UpLoad()
            ' The upload runs in the background, so the test waits for the row before opening the
            ' screen.
            Assert.True(WaitCenter(24, Function(c) c(0) = KEY.ToString))
        End Using
        Try
            Using f As New RALBETO.frmWebDataDel With {.SetWebKbn = 9}
                f.Show()
                TestEnv.Pump()
                Ctl(Of Control)(f, "mskId").Text = "900000001"
                Ctl(Of Control)(f, "edtPass").Text = "wrongpass"
                ' Index 1 is the entry the later success message reports as table 24.
                Ctl(Of GrapeCity.Win.Input.Combo)(f, "cmbTable").SelectedIndex = 1
                ' With the key left empty the confirm still shows (answered No).
                Using d As New Dialogs(DialogResult.No)
                    Ctl(Of Button)(f, "btnUpdate").PerformClick()
                    TestEnv.Pump()
                    ' Single requires exactly one message; the line break right after "KEY ＝  "
                    ' shows the key value was empty.
                    Assert.Contains("KEY ＝  " & vbCrLf, Assert.Single(d.Messages))
                End Using
                Ctl(Of GrapeCity.Win.Input.Number)(f, "numKey").Value = KEY
                Using d As New Dialogs(DialogResult.Yes)
                    Ctl(Of Button)(f, "btnUpdate").PerformClick()
                    TestEnv.Pump()
                    ' The centre refuses the wrong password, and the screen shows its reply.
                    Assert.Contains("ＡＳＰデータ削除: NG: unknown RALBETO_ID or wrong password.", d.Messages)
                End Using
                ' This is read once, with no wait, because the refusal was already reported.
                Assert.True(CenterRows(24).Exists(Function(c) c(0) = KEY.ToString))

                Ctl(Of Control)(f, "edtPass").Text = "pass0001"
                Using d As New Dialogs(DialogResult.Yes)
                    Ctl(Of Button)(f, "btnUpdate").PerformClick()
                    TestEnv.Pump()
                    ' The reply gives the number of rows deleted, so one row shows only our key
                    ' matched.
                    Assert.Contains("ＡＳＰデータ削除: OK: 1 row(s) deleted from table 24.", d.Messages)
                End Using
                Assert.False(CenterRows(24).Exists(Function(c) c(0) = KEY.ToString))
            End Using
        Finally
            ' This runs even after a successful delete, and the reply is ignored, so it also
            ' clears up after a failed test.
            CenterDelete(24, KEY.ToString)
        End Try
    End Sub
End Class
