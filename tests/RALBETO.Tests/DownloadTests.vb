Imports System.Reflection

''' <summary>
''' frmWebDownload / frmWebDownloadEx: download of the manifests JWNET holds for the sample
''' subscriber 1234567 through the web centre, import into the local database, the dialogs it opens.
''' </summary>
Public Class DownloadTests
    Inherits ProgramTest

    ''' <summary>
    ''' Instance members of any visibility. Fld and Run add DeclaredOnly and then walk the type
    ''' chain themselves, so a private member declared on a base form is still found, which GetField
    ''' or GetMethods on the derived type alone would not return.
    ''' </summary>
    Private Const BF As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    ''' <summary>A private field of the form (its tables, flags).</summary>
    Friend Shared Function Fld(ByVal f As Object, ByVal sName As String) As Object
        ' The search starts at the runtime type and moves up one base class at a time. The first
        ' class that declares the name wins, so a field of the variant form hides a base field of
        ' the same name. If no class declares it, MissingFieldException is thrown, so a renamed
        ' field fails the test instead of reading Nothing.
        Dim t As Type = f.GetType()
        Do While t IsNot Nothing
            Dim fi As FieldInfo = t.GetField(sName, BF Or BindingFlags.DeclaredOnly)
            If fi IsNot Nothing Then Return fi.GetValue(f)
            t = t.BaseType
        Loop
        Throw New MissingFieldException(sName)
    End Function

    ''' <summary>Calls a private member of the form (a handler or a step of a job).</summary>
    Friend Shared Function Run(ByVal f As Object, ByVal sName As String, ByVal ParamArray oArgs() As Object) As Object
        ' Methods are matched by name and argument count only, not by parameter types. With two
        ' overloads of equal count, whichever GetMethods lists first is invoked. An exception
        ' thrown by the member comes back wrapped in a TargetInvocationException. The result is
        ' the member's return value, or Nothing for a Sub.
        Dim t As Type = f.GetType()
        Do While t IsNot Nothing
            For Each mi As MethodInfo In t.GetMethods(BF Or BindingFlags.DeclaredOnly)
                If mi.Name = sName AndAlso mi.GetParameters().Length = oArgs.Length Then Return mi.Invoke(f, oArgs)
            Next
            t = t.BaseType
        Loop
        Throw New MissingMethodException(sName)
    End Function

    ''' <summary>Opens the screen as the start does and sets the centre's clock inside the JWNET hours.</summary>
    Friend Shared Function Open(Optional ByVal bEx As Boolean = False) As RALBETO.frmWebDownload
        TestEnv.SetCenterClock(Date.Today.AddHours(12))
        ' The search the screen saved last time (RALBETO code 1001) is dropped: the screen opens as on a first run.
        TestEnv.Exec("DELETE FROM ralbeto.RALBETO_CODE WHERE CODE_ID = 1001 AND CODE_NO IN (1, 2, 3, 4, 5, 9, 17, 19)")
        ' トランザクション処理 off, as the settings screen stores it: under Mono a TransactionScope around SqlClient
        ' reports "Transaction failed" after its commit (mono/mono#16440), and the import would then drop its upload.
        RALBETO.CSmsdb.SetRalbetoCode(1001, 16, "0", "", 0, "＝＝＝　トランザクション処理　＝＝＝")
        ' frmWebDownloadEx is stored in a frmWebDownload variable, so the variant is a subclass:
        ' Fld, Run and every helper below work on either form.
        Dim f As RALBETO.frmWebDownload = If(bEx, New RALBETO.frmWebDownloadEx, New RALBETO.frmWebDownload)
        f.SetWebKbn = 9
        f.Show()
        TestEnv.Pump()
        Return f
    End Function

    ''' <summary>照会 by number range, every question answered Yes; returns the messages shown.</summary>
    Friend Shared Function Download(ByVal f As Form, ByVal dFrom As Decimal, ByVal dTo As Decimal) As List(Of String)
        ' Setting Value from code does not raise Validated, which needs the focus to leave the
        ' control, so numMnos_Validated is invoked by hand. It runs before numMnoe is set, so
        ' anything the handler does to the end field is replaced by dTo.
        Ctl(Of RadioButton)(f, "rbnMno").Checked = True
        Ctl(Of GrapeCity.Win.Input.Number)(f, "numMnos").Value = dFrom
        Run(f, "numMnos_Validated", Ctl(Of GrapeCity.Win.Input.Number)(f, "numMnos"), EventArgs.Empty)
        Ctl(Of GrapeCity.Win.Input.Number)(f, "numMnoe").Value = dTo
        ' The messages are returned inside the Using block, so they are read while the Dialogs
        ' object is still alive.
        Using d As New Dialogs(DialogResult.Yes)
            Ctl(Of Button)(f, "btnQuery").PerformClick()
            TestEnv.Pump()
            Return d.Messages
        End Using
    End Function

    ''' <summary>照会 by handed-over date (抽出日で取得, 引渡日) with the number range left empty, every question answered Yes.</summary>
    Friend Shared Sub DownloadByDate(ByVal f As Form, ByVal dtFrom As Date, ByVal dtTo As Date)
        ' The number fields are set to Nothing so that only the date range limits the query. As
        ' with numMnos, dteMdates_Validated is called by hand and the end date is set after it.
        Ctl(Of RadioButton)(f, "rbnMdate").Checked = True
        Ctl(Of GrapeCity.Win.Input.Number)(f, "numMnos").Value = Nothing
        Ctl(Of GrapeCity.Win.Input.Number)(f, "numMnoe").Value = Nothing
        Dim cmb As GrapeCity.Win.Input.Combo = Ctl(Of GrapeCity.Win.Input.Combo)(f, "cmbFindItem")
        cmb.SelectedIndex = cmb.FindStringExact("1", -1, GrapeCity.Win.Input.TargetMember.Value)
        Dim dtS As GrapeCity.Win.Input.Date = Ctl(Of GrapeCity.Win.Input.Date)(f, "dteMdates")
        dtS.Value = New GrapeCity.Win.Input.DateTimeEx(dtFrom)
        Run(f, "dteMdates_Validated", dtS, EventArgs.Empty)
        Ctl(Of GrapeCity.Win.Input.Date)(f, "dteMdatee").Value = New GrapeCity.Win.Input.DateTimeEx(dtTo)
        Using d As New Dialogs(DialogResult.Yes)
            Ctl(Of Button)(f, "btnQuery").PerformClick()
            TestEnv.Pump()
        End Using
    End Sub

    ''' <summary>Clicks a code cell of the R18 grid and picks the entry of that code in the combo it shows.</summary>
    Friend Shared Sub Pick(ByVal f As Form, ByVal iRow As Integer, ByVal sCol As String, ByVal sCombo As String, ByVal iCode As Integer)
        ' CurrentCell is set from code, which shows no editor. The private CellEnter step is
        ' therefore called directly with the grid, the column index and the row, three arguments,
        ' which Run matches by count.
        Dim dgv As DataGridView = Ctl(Of DataGridView)(f, "dgvManiR18")
        dgv.CurrentCell = dgv.Item(sCol, iRow)
        Run(f, "dgvManiR18CellEnter_", dgv, dgv.Columns(sCol).Index, iRow)
        Dim cmb As GrapeCity.Win.Input.Combo = Ctl(Of GrapeCity.Win.Input.Combo)(f, sCombo)
        ' TargetMember.Value makes FindStringExact compare the item's value, the code, rather than
        ' its display text. The NotEqual assertion fails the test when the code is not in the
        ' list, instead of leaving the selection at -1. Pump(50) gives the selection's handlers
        ' time to write the choice back into the grid.
        cmb.SelectedIndex = cmb.FindStringExact(iCode.ToString, -1, GrapeCity.Win.Input.TargetMember.Value)
        Assert.NotEqual(-1, cmb.SelectedIndex)
        TestEnv.Pump(50)
    End Sub

    ''' <summary>A function key of the screen.</summary>
    Friend Shared Sub Key(ByVal f As Form, ByVal k As GrapeCity.Win.Input.ButtonKeys, Optional ByVal m As Keys = Keys.None)
        ' The screen's FunctionKeyPress handler is invoked with a synthetic event, not a real
        ' keystroke. The modifier defaults to Keys.None.
        Run(f, "funcKey_FunctionKeyPress", Ctl(Of Control)(f, "funcKey"), New GrapeCity.Win.Input.FunctionKeyPressEventArgs(k, m))
        TestEnv.Pump()
    End Sub

    ''' <summary>
    ''' The child tables are emptied first and msdata last, because each subquery finds the key_num
    ''' values through msdata. Deleting msdata first would leave the child rows unmatched. The three
    ''' numbers are the sample manifests the tests download.
    ''' </summary>
    Private Shared Sub DropImported()
        For Each sTb As String In {"msdata_un", "msdataKind", "msjwnet", "msdata"}
            TestEnv.Exec("DELETE FROM ralbeto." & sTb & " WHERE key_num IN (SELECT key_num FROM (SELECT key_num FROM ralbeto.msdata WHERE m_no IN (10000000001, 10000000002, 10000000003)) x)")
        Next
    End Sub

    ''' <summary>Waits (pumping) until the condition holds or the time is up.</summary>
    Friend Shared Function WaitFor(ByVal fn As Func(Of Boolean), Optional ByVal iMs As Integer = 20000) As Boolean
        ' The deadline is local time. fn is evaluated once more after the loop, so a condition
        ' that turns true right at the deadline still counts. The default wait is 20 seconds.
        Dim dtEnd As Date = Now.AddMilliseconds(iMs)
        Do Until fn() OrElse Now > dtEnd
            TestEnv.Pump(50)
        Loop
        Return fn()
    End Function

    ''' <summary>Imports the selected manifest with F11 (every question answered Yes); returns the messages.</summary>
    Friend Shared Function Import(ByVal f As Form, ByVal iRow As Integer) As List(Of String)
        Dim dgv As DataGridView = Ctl(Of DataGridView)(f, "dgvManiR18")
        ' Every other selection is cleared first, so F11 acts on this one row only.
        dgv.ClearSelection()
        dgv.Rows(iRow).Selected = True
        Using d As New Dialogs(DialogResult.Yes)
            Key(f, GrapeCity.Win.Input.ButtonKeys.F11)
            Return d.Messages
        End Using
    End Function

    ''' <summary>
    ''' OpenForms is copied with ToList because closing a form changes that collection during the
    ''' loop. Dialogs and master screens the test opened are closed before f. Any confirmation a
    ''' close raises is answered Yes. f is disposed only after the Using block ends.
    ''' </summary>
    Friend Shared Sub CloseAll(ByVal f As Form)
        Using d As New Dialogs(DialogResult.Yes)
            For Each o As Form In Application.OpenForms.Cast(Of Form).ToList()
                If o IsNot f Then o.Close()
            Next
            f.Close()
            TestEnv.Pump(100)
        End Using
        f.Dispose()
    End Sub

    <Fact>
    Public Sub NumberRangeDownloadShowsTheSubscribersManifestsMatchedToTheMasters()
        Dim f As RALBETO.frmWebDownload = Open()
        Try
            ' The range 10000000001..10000000003 covers all three sample manifests, so the grid
            ' should list exactly those, in number order.
            Dim m As List(Of String) = Download(f, 10000000001D, 10000000003D)
            Assert.Contains("ＡＳＰデータダウンロード: ダウンロードできました。", m)
            Dim dgv As DataGridView = Ctl(Of DataGridView)(f, "dgvManiR18")
            Assert.Equal({"10000000001", "10000000002", "10000000003"}, dgv.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("MnoR18").Value.ToString).ToArray)
            ' Discharger (EDI 1234567) and disposer (5678901) are found in the local masters.
            Assert.Equal("1", dgv.Item("db_HcodeR18", 0).Value.ToString)
            Assert.Equal("1", dgv.Item("db_ScodeR18", 0).Value.ToString)
            Assert.Equal(3D, Ctl(Of GrapeCity.Win.Input.Number)(f, "numManiCnt").Value)
            Assert.True(Ctl(Of Button)(f, "btnPrint").Enabled)
            ' The search (by number, with no dates) is kept for the next start.
            Assert.Equal("2", RALBETO.CSmsdb.GetRalbetoCode(1001, 2, 1))
            Assert.Equal("10000000001", RALBETO.CSmsdb.GetRalbetoCode(1001, 5, 1))
        Finally
            CloseAll(f)
        End Try
    End Sub

    <Fact>
    Public Sub DateRangeAndNumberListAskJwnetForTheirManifests()
        Dim f As RALBETO.frmWebDownload = Open()
        Try
            Dim dgv As DataGridView = Ctl(Of DataGridView)(f, "dgvManiR18")
            ' 抽出日で取得: handed over (引渡日) 2025/04/05..04/30.
            DownloadByDate(f, #4/5/2025#, #4/30/2025#)
            Assert.Equal({"10000000002", "10000000003"}, dgv.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("MnoR18").Value.ToString).ToArray)
            ' The empty number range is kept as such, and the screen takes its function keys again.
            Assert.Equal("", RALBETO.CSmsdb.GetRalbetoCode(1001, 5, 1))
            Assert.True(Ctl(Of Control)(f, "funcKey").Enabled)

            ' マニ番号指定: a list of numbers.
            Ctl(Of RadioButton)(f, "rbnNumber").Checked = True
            Ctl(Of GrapeCity.Win.Input.Edit)(f, "edtMnos").Text = "10000000001, 10000000003"
            Using d As New Dialogs(DialogResult.Yes)
                Ctl(Of Button)(f, "btnQuery").PerformClick()
            End Using
            Assert.Equal({"10000000001", "10000000003"}, dgv.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("MnoR18").Value.ToString).ToArray)
        Finally
            CloseAll(f)
        End Try
    End Sub

    <Fact>
    Public Sub NothingFoundAndAnEmptyEndNumberAreTold()
        Dim f As RALBETO.frmWebDownload = Open()
        Try
            ' 10000000090..10000000091 lie beyond every sample manifest, so the query finds
            ' nothing and the grid stays empty.
            Dim m As List(Of String) = Download(f, 10000000090D, 10000000091D)
            Assert.Contains("ＡＳＰデータダウンロード: 該当マニフェストは存在しませんでした。", m)
            Assert.Equal(0, Ctl(Of DataGridView)(f, "dgvManiR18").RowCount)
            ' The end of the range emptied: nothing is asked of JWNET.
            Ctl(Of GrapeCity.Win.Input.Number)(f, "numMnoe").Text = ""
            Using d As New Dialogs(DialogResult.Yes)
                Ctl(Of Button)(f, "btnQuery").PerformClick()
                TestEnv.Pump()
                Assert.Contains("ＡＳＰデータダウンロード: マニフェスト番号範囲が未設定です。", d.Messages)
            End Using
        Finally
            CloseAll(f)
        End Try
    End Sub

    <Fact>
    Public Sub ImportTakesTheCorrectedManifestIntoTheDatabaseAndUploadsIt()
        ' Rows left by an earlier failed run are removed first, so the import inserts fresh rows.
        ' Finally removes them again.
        DropImported()
        Dim f As RALBETO.frmWebDownload = Open()
        Try
            Download(f, 10000000001D, 10000000001D)
            Dim dgv As DataGridView = Ctl(Of DataGridView)(f, "dgvManiR18")
            Assert.Equal("1", dgv.Item("db_FgCodeR18", 0).Value.ToString)       ' 荷姿 matched by its JWNET code "01"
            ' The waste kind is matched by its JWNET code (0601): 廃プラスチック類 / 廃プラスチック.
            Assert.Equal("2/1/廃プラスチック", dgv.Item("db_KindCodeR18", 0).Value.ToString & "/" & dgv.Item("db_NameCodeR18", 0).Value.ToString & "/" & dgv.Item("db_NameNameR18", 0).Value.ToString)
            ' 処理区分 and 処分方法 picked in the combos over their name cells show their names.
            Pick(f, 0, "db_CoNameR18", "cmbCo", 2)
            Pick(f, 0, "db_ShNameR18", "cmbSh", 1)
            Assert.Equal("最終処分/埋立", dgv.Item("db_CoNameR18", 0).Value.ToString & "/" & dgv.Item("db_ShNameR18", 0).Value.ToString)
            ' JWNET names a re-disposal contractor; its name goes into the note once, however often it is imported.
            Dim drR18 As DataRow = CType(Fld(f, "m_dtR18"), DataTable).Rows(0)
            drR18("SJ2edino") = "5678901"
            drR18("SJ2name") = "関東処理センター株式会社"
            Assert.Contains("ＡＳＰデータダウンロード: 取込みに成功しました。", Import(f, 0))

            Dim iKey As Integer = CInt(TestEnv.Scalar("SELECT key_num FROM ralbeto.msdata WHERE m_no = 10000000001"))
            ' The discharger, disposer, kind, name and packing codes of the stored manifest all
            ' come from the local masters the grid matched or the picks chose.
            Assert.Equal("1/1/1/2/1/1", TestEnv.Scalar("SELECT CONCAT(h_code, '/', s_code, '/', m_kbn, '/', kind_code, '/', name_code, '/', fg_code) FROM ralbeto.msdata WHERE key_num = @p0", iKey))
            Assert.Equal(1, CInt(TestEnv.Scalar("SELECT t_code FROM ralbeto.msdata_un WHERE key_num = @p0 AND kukan = 1", iKey)))
            ' The imported manifest went on to the web centre (table 24 of the member).
            Assert.True(WaitFor(Function() File.Exists("/var/lib/webcenter/m900000001/t24.csv") AndAlso File.ReadAllLines("/var/lib/webcenter/m900000001/t24.csv").Any(Function(l) l.TrimStart(ChrW(&HFEFF)).StartsWith(iKey & ",") AndAlso l.Contains("10000000001"))))
            ' The manifest as JWNET gave it is kept in msjwnet; a second import updates that row.
            Assert.Equal("10000000001/1234567/102/6/0/1/0", TestEnv.Scalar("SELECT CONCAT(m_no, '/', h_edino, '/', sh_code, '/', kindl_code, '/', kindm_code, '/', kinds_code, '/', kindt_code) FROM ralbeto.msjwnet WHERE key_num = @p0", iKey))
            ' h_edino is spoiled on purpose. After the second import, the assertion shows the
            ' existing msjwnet row was rewritten from JWNET's data rather than kept.
            TestEnv.Exec("UPDATE ralbeto.msjwnet SET h_edino = '0' WHERE key_num = @p0", iKey)
            Assert.Contains("ＡＳＰデータダウンロード: 取込みに成功しました。", Import(f, 0))
            Assert.Equal("1234567", TestEnv.Scalar("SELECT h_edino FROM ralbeto.msjwnet WHERE key_num = @p0", iKey))
            ' Equality, not Contains: after two imports the note holds the contractor's name
            ' exactly once.
            Assert.Equal("再処分委託先：関東処理センター株式会社", TestEnv.Scalar("SELECT note_com1 FROM ralbeto.msdata WHERE key_num = @p0", iKey))
        Finally
            CloseAll(f)
            DropImported()
        End Try
    End Sub

    <Fact>
    Public Sub AManifestWithUnmatchedCodesIsNotImported()
        DropImported()
        Dim f As RALBETO.frmWebDownload = Open()
        Try
            Download(f, 10000000003D, 10000000003D)
            ' A red row header marks a manifest whose codes were not all matched to the masters.
            ' Manifest 10000000003 is one, so F11 refuses it and msdata gains no row.
            Assert.Equal(Color.Red, Ctl(Of DataGridView)(f, "dgvManiR18").Rows(0).HeaderCell.Style.BackColor)
            Assert.Contains("ＡＳＰデータダウンロード: 取込みできないマニフェストが含まれます。", Import(f, 0))
            Assert.Equal(0, CInt(TestEnv.Scalar("SELECT COUNT(*) FROM ralbeto.msdata WHERE m_no = 10000000003")))
        Finally
            CloseAll(f)
            DropImported()
        End Try
    End Sub

    ''' <summary>絞込み: the step is done on the dialog, which is then closed with 確定; returns the numbers shown.</summary>
    Private Shared Function Filter(ByVal f As Form, ByVal fnDo As Action(Of Form)) As String()
        ' btnFind opens frmFindDownload modally, and PerformClick returns only after that dialog
        ' closes. The OnShown timer therefore does the step and presses 確定 from inside the modal
        ' loop. The timer is disposed afterwards, so it stops even if the dialog was never found.
        Using d As New Dialogs(DialogResult.Yes)
            Dim t As Timer = OnShown(Function(x) TypeOf x Is RALBETO.frmFindDownload,
                                     Sub(o)
                                         fnDo(o)
                                         Ctl(Of Button)(o, "cmdDo").PerformClick()
                                     End Sub)
            Ctl(Of Button)(f, "btnFind").PerformClick()
            t.Dispose()
        End Using
        Return Ctl(Of DataGridView)(f, "dgvManiR18").Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("MnoR18").Value.ToString).ToArray
    End Function

    ''' <summary>絞込み on 廃棄物種類 alone (the other conditions cleared).</summary>
    Friend Shared Function FilterByKind(ByVal f As Form, ByVal iKind As Integer) As String()
        ' btnClear runs first, so conditions left from an earlier filter on the same screen do not
        ' combine with the kind.
        Return Filter(f, Sub(o)
                             Ctl(Of Button)(o, "btnClear").PerformClick()
                             Dim cmb As GrapeCity.Win.Input.Combo = Ctl(Of GrapeCity.Win.Input.Combo)(o, "cmbKind")
                             cmb.SelectedIndex = cmb.FindStringExact(iKind.ToString, -1, GrapeCity.Win.Input.TargetMember.Value)
                         End Sub)
    End Function

    <Fact>
    Public Sub FilterKeepsTheManifestsThatMeetTheConditions()
        Dim f As RALBETO.frmWebDownload = Open()
        Try
            Download(f, 10000000001D, 10000000003D)
            ' The filter acts on the three manifests already downloaded. Each later call narrows
            ' or widens that same set without a new query.
            Assert.Equal({"10000000002"}, Filter(f, Sub(o)
                                                         Ctl(Of GrapeCity.Win.Input.Number)(o, "numM_noF").Value = 10000000002D
                                                         Ctl(Of GrapeCity.Win.Input.Number)(o, "numM_noT").Value = 10000000002D
                                                     End Sub))
            ' 条件クリア: every manifest again.
            Assert.Equal(3, Filter(f, Sub(o) Ctl(Of Button)(o, "btnClear").PerformClick()).Length)
            ' 処理区分 + 処分方法: 中間処理 (1) + 破砕 (2), whose JWNET code (102) the three manifests carry,
            ' keeps them; 中間処理 + 焼却 (1) keeps none.
            Dim fnMethod = Function(sSh As String) Filter(f, Sub(o)
                                                                  Dim cmb As GrapeCity.Win.Input.Combo = Ctl(Of GrapeCity.Win.Input.Combo)(o, "cmbShori")
                                                                  cmb.SelectedIndex = cmb.FindStringExact("1", -1, GrapeCity.Win.Input.TargetMember.Value)
                                                                  cmb = Ctl(Of GrapeCity.Win.Input.Combo)(o, "cmbShobun")
                                                                  cmb.SelectedIndex = cmb.FindStringExact(sSh, -1, GrapeCity.Win.Input.TargetMember.Value)
                                                              End Sub).Length
            Assert.Equal(3, fnMethod("2"))
            Assert.Equal(0, fnMethod("1"))
            ' 廃棄物種類: 廃プラスチック類 (2, JWNET 0601) keeps 10000000001, 金属くず (3, 1301) keeps 10000000002 only.
            Assert.Equal({"10000000001"}, FilterByKind(f, 2))
            Assert.Equal({"10000000002"}, FilterByKind(f, 3))
        Finally
            CloseAll(f)
        End Try
    End Sub

    <Fact>
    Public Sub FilterOnTheFirstDischargerOfTheListKeepsItsCode()
        ' The first entry of a combo list is the blank "no condition"; the first company follows it.
        Using f As New RALBETO.frmFindDownload
            ' FindData is set before Show, so the dialog opens on freshly initialised conditions.
            Dim p As New RALBETO.CWebUtl.JwnetFindData
            p.Init()
            f.FindData = p
            f.Show()
            TestEnv.Pump()
            Dim cmb As GrapeCity.Win.Input.Combo = Ctl(Of GrapeCity.Win.Input.Combo)(f, "cmbClient")
            Assert.Equal("", cmb.Items(0).Text)
            cmb.SelectedIndex = cmb.FindStringExact("1", -1, GrapeCity.Win.Input.TargetMember.Value)
            Ctl(Of Button)(f, "cmdDo").PerformClick()
            ' cmdDo copies the value picked in cmbClient into FindData.iHCode.
            Assert.Equal(1, f.FindData.iHCode)
        End Using
    End Sub

    ''' <summary>Runs the step on the first visible form that matches, once, while the screen waits on it (a modal dialog).</summary>
    Friend Shared Function OnShown(ByVal fnMatch As Func(Of Form, Boolean), ByVal fnDo As Action(Of Form)) As Timer
        ' A Windows Forms Timer ticks on the UI thread, also while a modal dialog runs its own
        ' loop, so the step can act on that dialog. It polls every 200 ms. Only visible forms
        ' match, so a form that has been created but not yet shown is skipped. The caller must
        ' dispose the returned timer.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               Dim o As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Visible AndAlso fnMatch(x))
                               If o Is Nothing Then Exit Sub
                               ' Stop comes before fnDo, so a slow step, or a modal dialog that
                               ' fnDo itself opens, cannot trigger the handler a second time.
                               t.Stop()
                               fnDo(o)
                           End Sub
        t.Start()
        Return t
    End Function

    ''' <summary>Answers the print dialog with its OK button (the default printer, the PDF printer).</summary>
    Friend Shared Function OnPrintDialog() As Timer
        ' The print dialog's type is matched by name only, because the tests do not reference that
        ' type. OnClick is protected on Control. Run reaches it by walking up from Button and
        ' passes the one EventArgs argument.
        Return OnShown(Function(x) x.GetType().Name = "DialogForm",
                       Sub(o)
                           ' (PerformClick does nothing here: the button cannot take the focus yet.)
                           Run(AllControls(o).OfType(Of Button).First(Function(b) b.Text = "OK"), "OnClick", EventArgs.Empty)
                       End Sub)
    End Function

    ''' <summary>
    ''' Depth first: each control is yielded before its own children, down to any depth.
    ''' </summary>
    Friend Shared Iterator Function AllControls(ByVal c As Control) As IEnumerable(Of Control)
        For Each o As Control In c.Controls
            Yield o
            For Each x As Control In AllControls(o)
                Yield x
            Next
        Next
    End Function

    <Fact>
    Public Sub ReceiptSheetIsPrintedToThePdfPrinter()
        Dim f As RALBETO.frmWebDownload = Open()
        Try
            Download(f, 10000000001D, 10000000001D)
            Dim btn As Button = Ctl(Of Button)(f, "btnUke")
            Assert.True(btn.Visible AndAlso btn.Enabled)          ' member 900000001 has the receipt sheet
            Dim dgv As DataGridView = Ctl(Of DataGridView)(f, "dgvManiR18")
            dgv.Rows(0).Selected = True
            ' These values are filled in inside the timer step, while btn.PerformClick is still
            ' blocked by the modal preview. They are asserted only after the click returns,
            ' because a failed Assert inside the Tick handler would be raised in the UI loop
            ' instead of in the test.
            Dim iPages As Integer = -1
            Dim oErr As Exception = Nothing
            Dim dZoom As Double = 0
            Dim sPage As String = ""
            Dim tp As Timer = Nothing
            Dim t As Timer = OnShown(Function(x) TypeOf x Is RALBETO.frmPrintUkewatashi,
                                     Sub(o)
                                         ' Pump(1500) gives the preview time to lay out its pages
                                         ' before the page count m_iMax is read. Record.Exception
                                         ' keeps any error from the zoom and page steps, so it can
                                         ' be checked afterwards.
                                         TestEnv.Pump(1500)
                                         iPages = CInt(Fld(o, "m_iMax"))
                                         ' Right clicks at 25 % stop above 0; page 0 in the page box shows page 1.
                                         Dim ppc As PrintPreviewControl = Ctl(Of PrintPreviewControl)(o, "ppcPreview")
                                         Dim tst As ToolStripItem = AllControls(o).OfType(Of ToolStrip).SelectMany(Function(x) x.Items.Cast(Of ToolStripItem)).First(Function(x) x.Name = "tstPage")
                                         oErr = Record.Exception(Sub()
                                                                     ppc.Zoom = 0.25
                                                                     For i As Integer = 1 To 3
                                                                         Run(o, "ppcPrintPreview_MouseClick", ppc, New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))
                                                                     Next
                                                                     tst.Text = "0"
                                                                     Run(o, "tstPage_KeyDown", tst, New KeyEventArgs(Keys.Enter))
                                                                 End Sub)
                                         dZoom = ppc.Zoom
                                         sPage = tst.Text
                                         ' The print dialog watcher is started before
                                         ' tsbPrint_Click, because that click opens the dialog
                                         ' modally and returns only after OK. Closing the preview
                                         ' afterwards lets btn.PerformClick return.
                                         tp = OnPrintDialog()
                                         Run(o, "tsbPrint_Click", o, EventArgs.Empty)
                                         o.Close()
                                     End Sub)
            Dim sText As String = TestEnv.PrintedText(AddressOf btn.PerformClick)
            t.Dispose()
            Assert.Equal(1, iPages)
            Assert.Null(oErr)
            ' Three right clicks from 25 % must leave a positive zoom no greater than 0.1.
            Assert.InRange(dZoom, 0.01, 0.1)
            Assert.Equal("1", sPage)
            Assert.Contains("確 認 票", sText)
        Finally
            CloseAll(f)
        End Try
    End Sub

    <Fact>
    Public Sub DoubleClickOnTheDischargerRegistersItAsAMaster()
        Dim f As RALBETO.frmWebDownload = Open()
        Dim iCode As Integer = 0
        Try
            Download(f, 10000000001D, 10000000001D)
            Dim dgv As DataGridView = Ctl(Of DataGridView)(f, "dgvManiR18")
            dgv.CurrentCell = dgv.Item("HnameR18", 0)
            Run(f, "dgvManiR18_CellDoubleClick", dgv, New DataGridViewCellEventArgs(dgv.Columns("HnameR18").Index, 0))
            TestEnv.Pump()
            ' Single fails the test when the double-click opened no master screen, or more than
            ' one.
            Dim m As RALBETO.frmMaster_M01 = Application.OpenForms.OfType(Of RALBETO.frmMaster_M01).Single()
            ' Filled from the downloaded manifest.
            Assert.Equal("サンプル産業株式会社", Ctl(Of TextBox)(m, "txtName").Text)
            Assert.Equal("東京都大田区平和島１－１", Ctl(Of TextBox)(m, "txtAdr1").Text)
            ' The code the master screen proposes is kept so Finally can delete the new master.
            ' The check iCode > 1 there leaves master 1, the sample discharger the other tests
            ' match against, in place, and also skips the delete when no code was read.
            iCode = CInt(Ctl(Of TextBox)(m, "txtCode").Text)
            Ctl(Of TextBox)(m, "txtKana").Text = "ｻﾝﾌﾟﾙ"
            Using d As New Dialogs(DialogResult.Yes)
                Ctl(Of Button)(m, "btnUpdate").PerformClick()
                TestEnv.Pump()
            End Using
            Assert.True(m.IsDisposed OrElse Not m.Visible)
            ' The postal number stored with the new master comes from the downloaded manifest, as
            ' does the name.
            Assert.Equal("サンプル産業株式会社/1430000", TestEnv.Scalar("SELECT CONCAT(name, '/', y_no) FROM ralbeto.m01 WHERE h_code = @p0", iCode))
        Finally
            CloseAll(f)
            If iCode > 1 Then TestEnv.Exec("DELETE FROM ralbeto.m01 WHERE h_code = @p0", iCode)
        End Try
    End Sub

    <Fact>
    Public Sub RowHeaderDoubleClickOpensTheImportedManifest()
        DropImported()
        Dim f As RALBETO.frmWebDownload = Open()
        Try
            Download(f, 10000000001D, 10000000002D)
            Pick(f, 0, "db_KindCodeR18", "cmbKind", 2)
            Pick(f, 0, "db_NameCodeR18", "cmbName", 1)
            Import(f, 0)
            Dim dgv As DataGridView = Ctl(Of DataGridView)(f, "dgvManiR18")
            ' The second row is made current while the first row's header is double-clicked. The
            ' opened manifest must be the clicked row's, not the current row's.
            dgv.CurrentCell = dgv.Item("MnoR18", 1)
            ' A double-click on the first row's header (the second row current), as the grid takes it from the mouse.
            Dim r As Rectangle = dgv.GetRowDisplayRectangle(0, False)
            ' OnMouseDoubleClick is protected on the grid and is called through Run. x = 5 and the
            ' row's vertical middle place the click in the header of row 0. Clicks = 2 marks it as
            ' a double-click.
            Run(dgv, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, r.Top + r.Height \ 2, 0))
            TestEnv.Pump()
            Dim m As RALBETO.frmMani_Tyokou = Application.OpenForms.OfType(Of RALBETO.frmMani_Tyokou).Single()
            Assert.Equal("10000000001", Ctl(Of TextBox)(m, "txtMno").Text)
        Finally
            CloseAll(f)
            DropImported()
        End Try
    End Sub

    <Fact>
    Public Sub F3ShowsTheTransportLegsOfTheCurrentManifestAndF10SwitchesTheColumns()
        Dim f As RALBETO.frmWebDownload = Open()
        Try
            Download(f, 10000000001D, 10000000003D)
            Dim dgv As DataGridView = Ctl(Of DataGridView)(f, "dgvManiR18")
            ' Row 2 is the third manifest, whose transport legs F3 should list.
            dgv.CurrentCell = dgv.Item("MnoR18", 2)
            Key(f, GrapeCity.Win.Input.ButtonKeys.F3)
            Dim r19 As DataGridView = Ctl(Of DataGridView)(f, "dgvManiR19")
            Assert.True(r19.Visible)
            ' 10000000003 is carried by 4567890 (関西輸送), found as carrier 2 in the masters.
            Assert.Equal(1, r19.RowCount)
            Assert.Equal("4567890", r19.Item("TedinoR19", 0).Value.ToString)
            Key(f, GrapeCity.Win.Input.ButtonKeys.F1)
            ' The visible columns are counted after F1, so F10's switch is measured from that
            ' state.
            Dim iShown As Integer = dgv.Columns.Cast(Of DataGridViewColumn).Count(Function(c) c.Visible)
            Key(f, GrapeCity.Win.Input.ButtonKeys.F10)
            Assert.NotEqual(iShown, dgv.Columns.Cast(Of DataGridViewColumn).Count(Function(c) c.Visible))
        Finally
            CloseAll(f)
        End Try
    End Sub

    <Fact>
    Public Sub KanaSearchOnTheDischargerCodePicksTheChosenCompany()
        Dim f As RALBETO.frmWebDownload = Open()
        Try
            Download(f, 10000000002D, 10000000002D)
            Dim dgv As DataGridView = Ctl(Of DataGridView)(f, "dgvManiR18")
            dgv.CurrentCell = dgv.Item("db_HcodeR18", 0)
            Run(f, "dgvManiR18CellEnter_", dgv, dgv.Columns("db_HcodeR18").Index, 0)
            Dim cmb As GrapeCity.Win.Input.Combo = Ctl(Of GrapeCity.Win.Input.Combo)(f, "cmbHcd")
            ' The selection is cleared, so the final assertion can only pass through the choice
            ' made in the kana dialog.
            cmb.SelectedIndex = -1
            Dim sList As String = ""
            Dim t As Timer = OnShown(Function(x) TypeOf x Is RALBETO.frmSelectKana,
                                     Sub(o)
                                         Dim g As DataGridView = Ctl(Of DataGridView)(o, "dgvList")
                                         sList = String.Join(",", g.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("colCode").Value.ToString))
                                         g.CurrentCell = g.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("colCode").Value.ToString = "1").Cells("colName")
                                         Ctl(Of Button)(o, "btnSelect").PerformClick()
                                     End Sub)
            ' A K key press on the code combo opens frmSelectKana modally. The timer step records
            ' the listed codes and picks code 1 before the dialog closes.
            Run(f, "cmbHcd_KeyDown", cmb, New KeyEventArgs(Keys.K))
            t.Dispose()
            Assert.Contains("1", sList.Split(","c))
            Assert.Equal("1", cmb.SelectedItem.Value.ToString)
        Finally
            CloseAll(f)
        End Try
    End Sub

    <Fact>
    Public Sub VariantImportsWithItsOwnTitleAndMapping()
        DropImported()
        Dim f As RALBETO.frmWebDownload = Open(True)
        Try
            ' Open(True) builds the variant form, whose own title is checked here.
            Assert.Contains("大本紙料様向け", f.Text)
            Download(f, 10000000001D, 10000000001D)
            Pick(f, 0, "db_KindCodeR18", "cmbKind", 2)
            Pick(f, 0, "db_NameCodeR18", "cmbName", 1)
            Assert.Contains("ＡＳＰデータダウンロード: 取込みに成功しました。", Import(f, 0))
            ' The variant's mapping: a manifest that is not transshipped (ManiKbn 1) is stored with Style 3.
            Assert.Equal(3, CInt(TestEnv.Scalar("SELECT Style FROM ralbeto.msdata WHERE m_no = 10000000001")))
        Finally
            CloseAll(f)
            DropImported()
        End Try
    End Sub

    <Fact>
    Public Sub ASubscriberJwnetDoesNotKnowIsToldAndTheScreenStaysUsable()
        ' Code 91 is deleted first, so a row left by an earlier failed run cannot make the insert
        ' fail. Its EDI number 9999991 is one the centre's subscribers do not hold.
        TestEnv.Exec("DELETE FROM ralbeto.m01 WHERE h_code = 91")
        TestEnv.Exec("INSERT INTO ralbeto.m01 (h_code, name, r_kbn, u_date, u_tanto, EDI_NO, EDI_PASS) VALUES (91, @p0, 0, GETDATE(), 1, '9999991', 'nopass1')", "hB未加入")
        Dim f As RALBETO.frmWebDownload = Open()
        Try
            Dim cmb As GrapeCity.Win.Input.Combo = Ctl(Of GrapeCity.Win.Input.Combo)(f, "cmbEdiCode")
            ' The combo values prefix the master code with H, so the new discharger is "H91".
            cmb.SelectedIndex = cmb.FindStringExact("H91", -1, GrapeCity.Win.Input.TargetMember.Value)
            Assert.NotEqual(-1, cmb.SelectedIndex)
            Dim m As List(Of String) = Download(f, 10000000001D, 10000000001D)
            ' The failure message must name both the subscriber error and its code EE02001.
            Assert.Contains(m, Function(x) x.Contains("ＥＤＩ加入者情報障害（ＨＲ２）") AndAlso x.Contains("EE02001"))
            Assert.Equal(0, Ctl(Of DataGridView)(f, "dgvManiR18").RowCount)
            ' The download is over: the function keys work again and the screen closes.
            Assert.False(CBool(Fld(f, "m_bRetry")))
        Finally
            CloseAll(f)
            TestEnv.Exec("DELETE FROM ralbeto.m01 WHERE h_code = 91")
        End Try
    End Sub
End Class
