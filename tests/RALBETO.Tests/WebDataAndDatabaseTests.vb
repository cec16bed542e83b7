Imports System.Transactions

''' <summary>
''' The program's own data access (TableAdapters, CAsp, CCmbAsp, QueriesTableAdapterUpdateDB, CSmsdb)
''' through SqlClient against the SQL Server stand-in. Each test works on codes of its own (95xxx)
''' and removes what it inserted.
''' </summary>
Public Class DatabaseTests
    Inherits ProgramTest

    Private Const H_CODE As Integer = 95001
    Private Const S_CODE As Integer = 95001

    Private Shared Sub InsertM01_(ByVal iCode As Integer, ByVal sName As String)
        TestEnv.Exec("DELETE FROM ralbeto.m01 WHERE h_code = @p0", iCode)
        TestEnv.Exec("INSERT INTO ralbeto.m01 (h_code, name, adr1, r_kbn, u_date, u_tanto, EDI_NO) VALUES (@p0, @p1, N'東京都港区', 0, @p2, 1, '')", iCode, sName, #2026/04/01 10:20:30#)
    End Sub

    ''' <summary>Inserts a manifest through the program's own adapter (its InsertCommand ends in SCOPE_IDENTITY).</summary>
    Private Shared Function InsertMsdata_(ByVal dtDate As Date, ByVal iHcode As Integer) As Integer
        Using da As New RALBETO.dsAspDataTableAdapters.msdataTableAdapter
            Dim dt As New RALBETO.dsAspData.msdataDataTable
            Dim dr As RALBETO.dsAspData.msdataRow = dt.NewmsdataRow()
            dr.h_code = iHcode
            dr.j_code = 1
            dr.m_date = dtDate
            dr.quant = 2.5D
            dr.u_date = Now
            dr.u_tanto = 1
            dt.AddmsdataRow(dr)
            Assert.Equal(1, da.Update(dt))
            Return dr.key_num
        End Using
    End Function

    Private Shared Sub DeleteMsdata_(ByVal iKey As Integer)
        TestEnv.Exec("DELETE FROM ralbeto.msdatakind WHERE key_num = @p0", iKey)
        TestEnv.Exec("DELETE FROM ralbeto.msdata WHERE key_num = @p0", iKey)
    End Sub

    <Fact>
    Public Sub MasterLookupReturnsTheNameOfTheRowAndAnAdapterUpdateIsStored()
        InsertM01_(H_CODE, "検証商事株式会社")
        Try
            Assert.Equal("検証商事株式会社", RALBETO.CAsp.GetM01(H_CODE, 2))
            Assert.Equal("東京都港区", RALBETO.CAsp.GetM01(H_CODE, 3))
            Assert.Equal("", RALBETO.CAsp.GetM01(H_CODE + 1, 2))

            ' The m01 adapter's UPDATE (the row a master screen saves) reaches the table.
            Using da As New RALBETO.dsAspDataTableAdapters.m01TableAdapter
                Dim dt As RALBETO.dsAspData.m01DataTable = da.GetDataByKey(H_CODE)
                dt(0)("name") = "検証商事有限会社"
                dt(0)("RALBETO_ID") = 900000001
                Assert.Equal(1, da.Update(dt))
            End Using
            Assert.Equal("検証商事有限会社", RALBETO.CAsp.GetM01(H_CODE, 2))
            Assert.Equal(900000001, CInt(TestEnv.Scalar("SELECT RALBETO_ID FROM ralbeto.m01 WHERE h_code = @p0", H_CODE)))
        Finally
            TestEnv.Exec("DELETE FROM ralbeto.m01 WHERE h_code = @p0", H_CODE)
        End Try
    End Sub

    <Fact>
    Public Sub ManifestInsertedThroughTheAdapterGetsItsIdentityKey()
        Dim iKey As Integer = InsertMsdata_(#2026/05/01#, H_CODE)
        Try
            Assert.True(iKey > 0)
            Assert.Equal(H_CODE, CInt(TestEnv.Scalar("SELECT h_code FROM ralbeto.msdata WHERE key_num = @p0", iKey)))
            Using da As New RALBETO.dsAspDataTableAdapters.msdataTableAdapter
                Dim dt As RALBETO.dsAspData.msdataDataTable = da.GetDataByKey(iKey)
                Assert.Equal(1, dt.Count)
                Assert.Equal(2.5D, dt(0).quant)
            End Using
        Finally
            DeleteMsdata_(iKey)
        End Try
    End Sub

    <Fact>
    Public Sub GridSearchTakesNullsAndADateRange()
        InsertM01_(H_CODE, "検証商事株式会社")
        Dim iKey As Integer = InsertMsdata_(#2026/05/01#, H_CODE)
        Try
            Using da As New RALBETO.dsAspGridTableAdapters.msdata_findTableAdapter
                da.SetCommandTimeOut(600)
                ' As frmHimoFind searches: every condition left as Nothing is no condition.
                Dim dt As DataTable = da.GetDataByManiFind1(iKey, iKey, Nothing, Nothing, #2026/04/30#, #2026/05/02#, Nothing, Nothing,
                                                            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                                                            Nothing, Nothing, H_CODE, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                                                            Nothing, Nothing, Nothing, Nothing, False, False)
                Assert.Equal(1, dt.Rows.Count)
                Assert.Equal("検証商事株式会社", dt.Rows(0)("排出事業者名"))
                Assert.Equal(#2026/05/01#, CDate(dt.Rows(0)("交付日")))
                dt = da.GetDataByManiFind1(iKey, iKey, Nothing, Nothing, #2026/05/02#, Nothing, Nothing, Nothing,
                                           Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                                           Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                                           Nothing, Nothing, Nothing, Nothing, False, False)
                Assert.Equal(0, dt.Rows.Count)
            End Using
        Finally
            DeleteMsdata_(iKey)
            TestEnv.Exec("DELETE FROM ralbeto.m01 WHERE h_code = @p0", H_CODE)
        End Try
    End Sub

    <Fact>
    Public Sub ComboIsFilledFromTheMasterQuery()
        InsertM01_(H_CODE, "検証商事株式会社")
        Try
            Using cmb As New GrapeCity.Win.Input.Combo
                RALBETO.CCmbAsp.m01(cmb)
                cmb.Value = H_CODE
                Assert.NotNull(cmb.SelectedItem)
                Assert.Equal("検証商事株式会社", cmb.SelectedItem.Description)
                ' m01Ex offers only shippers with an EDI number; this one has none.
                RALBETO.CCmbAsp.m01Ex(cmb)
                cmb.Value = H_CODE
                Assert.Null(cmb.SelectedItem)
            End Using
        Finally
            TestEnv.Exec("DELETE FROM ralbeto.m01 WHERE h_code = @p0", H_CODE)
        End Try
    End Sub

    <Fact>
    Public Sub JoinedMasterFindsTheDisposerByNameOrAddress()
        TestEnv.Exec("DELETE FROM ralbeto.m06 WHERE s_code = @p0", S_CODE)
        TestEnv.Exec("DELETE FROM ralbeto.m05 WHERE s_code = @p0", S_CODE)
        TestEnv.Exec("INSERT INTO ralbeto.m05 (s_code, name, adr1, adr2) VALUES (@p0, N'検証処理株式会社', N'埼玉県川口市', N'9-9')", S_CODE)
        TestEnv.Exec("INSERT INTO ralbeto.m06 (s_code, j_code, name) VALUES (@p0, 1, N'川口工場')", S_CODE)
        Try
            Assert.Equal(S_CODE.ToString, RALBETO.CAsp.GetM05OnM06ToData("検証処理株式会社", "", 1))
            Assert.Equal("検証処理株式会社", RALBETO.CAsp.GetM05OnM06ToData("", "埼玉県川口市9-9", 2))
            ' A second plant makes the name ambiguous: no answer.
            TestEnv.Exec("INSERT INTO ralbeto.m06 (s_code, j_code, name) VALUES (@p0, 2, N'第二工場')", S_CODE)
            Assert.Equal("", RALBETO.CAsp.GetM05OnM06ToData("検証処理株式会社", "", 1))
        Finally
            TestEnv.Exec("DELETE FROM ralbeto.m06 WHERE s_code = @p0", S_CODE)
            TestEnv.Exec("DELETE FROM ralbeto.m05 WHERE s_code = @p0", S_CODE)
        End Try
    End Sub

    <Fact>
    Public Sub UpdateQueriesCountTheirRowsAndSumQueriesGiveZeroForNone()
        Dim iKey As Integer = InsertMsdata_(#2026/05/01#, H_CODE)
        Try
            Using ta As New RALBETO.dsSanpaiWEBTableAdapters.QueriesTableAdapterUpdateDB
                Assert.Equal(1, ta.UpdateQueryMsdataFinal(True, iKey))
                Assert.True(CBool(TestEnv.Scalar("SELECT lock_kbn FROM ralbeto.msdata WHERE key_num = @p0", iKey)))
                Assert.Equal(0, ta.UpdateQueryMsdataFinal(True, -iKey))

                ' ISNULL(SUM(quant), 0): no kinds yet gives 0, then the sum of the kinds after the first.
                Assert.Equal(0D, CDec(ta.ScalarQueryMsdataKindQuant(0, iKey)))
                For Each dQ As Decimal In {1.25D, 2D, 3.5D}
                    TestEnv.Exec("INSERT INTO ralbeto.msdatakind (key_num, row_num, quant) VALUES (@p0, @p1, @p2)", iKey, CInt(dQ * 4), dQ)
                Next
                Assert.Equal(5.5D, CDec(ta.ScalarQueryMsdataKindQuant(1, iKey)))
                Assert.Equal(6.75D, CDec(ta.ScalarQueryMsdataKindQuant(0, iKey)))
                Assert.Equal(5.5D, CDec(ta.ScalarQueryMsdataKindQuant2(iKey)))
            End Using
        Finally
            DeleteMsdata_(iKey)
        End Try
    End Sub

    <Fact>
    Public Sub CodeStoredByCSmsdbIsReadAndChangedThroughTheSettingsAdapter()
        TestEnv.Exec("DELETE FROM ralbeto.RALBETO_CODE WHERE CODE_ID = 9951")
        Try
            Assert.False(RALBETO.CSmsdb.IsRalbetoCode(9951, 7))
            Assert.True(RALBETO.CSmsdb.SetRalbetoCode(9951, 7, "True", "2026/04/01", 1, "検証コード"))
            Assert.True(RALBETO.CSmsdb.SetRalbetoCode(9951, 7, "False", "2026/04/02", 1, "検証コード"))
            Assert.Equal(1, CInt(TestEnv.Scalar("SELECT COUNT(*) FROM ralbeto.RALBETO_CODE WHERE CODE_ID = 9951")))
            Assert.Equal("2026/04/02", RALBETO.CSmsdb.GetRalbetoCode(9951, 7, 2))

            ' frmWebSetting's adapter (DS_Sanpai) reads and saves the same rows.
            Using ta As New RALBETO.DS_SanpaiTableAdapters.ralbeto_codeTableAdapter
                Dim dt As RALBETO.DS_Sanpai.ralbeto_codeDataTable = ta.GetDataByCodeNO(9951, 7)
                Assert.Equal(1, dt.Count)
                Assert.Equal("False", dt(0).code_name)
                Assert.Equal("検証コード", dt(0).memo)
                dt(0).code_name = "10110"
                Assert.Equal(1, ta.Update(dt))
                Assert.Equal(1, ta.GetDataByCodeID(9951).Count)
            End Using
            Assert.Equal("10110", RALBETO.CSmsdb.GetRalbetoCode(9951, 7, 1))
            Assert.Equal("", RALBETO.CSmsdb.GetRalbetoCode(9951, 8, 1))
        Finally
            TestEnv.Exec("DELETE FROM ralbeto.RALBETO_CODE WHERE CODE_ID = 9951")
        End Try
    End Sub

    ''' <summary>
    ''' The scope frmWebDownload.12 opens around an import: adapters open and close their own
    ''' connections inside it; without Complete nothing stays, with Complete all of it stays.
    ''' Under Mono, TransactionScope.Dispose then throws although the server has rolled back or
    ''' committed (Mono's System.Transactions with SqlClient, mono/mono#16440); the form catches
    ''' what Dispose throws, and so does this test: what lands in the database is what counts.
    ''' </summary>
    <Fact>
    Public Sub TransactionScopeRolledBackLeavesNoRowAndCompletedKeepsThem()
        Dim iKey As Integer = 0
        Dim oScope As New TransactionScope(TransactionScopeOption.Required, TimeSpan.FromSeconds(10 * 60))
        iKey = InsertMsdata_(#2026/05/02#, H_CODE)
        Using ta As New RALBETO.dsSanpaiWEBTableAdapters.QueriesTableAdapterUpdateDB
            Assert.Equal(1, ta.UpdateQueryMsdataFinal(True, iKey))
        End Using
        Record.Exception(Sub() oScope.Dispose())
        Assert.True(iKey > 0)
        Assert.Equal(0, CInt(TestEnv.Scalar("SELECT COUNT(*) FROM ralbeto.msdata WHERE key_num = @p0", iKey)))

        Try
            oScope = New TransactionScope(TransactionScopeOption.Required, TimeSpan.FromSeconds(10 * 60))
            iKey = InsertMsdata_(#2026/05/02#, H_CODE)
            Using ta As New RALBETO.dsSanpaiWEBTableAdapters.QueriesTableAdapterUpdateDB
                Assert.Equal(1, ta.UpdateQueryMsdataFinal(True, iKey))
            End Using
            oScope.Complete()
            Record.Exception(Sub() oScope.Dispose())
            Assert.True(CBool(TestEnv.Scalar("SELECT lock_kbn FROM ralbeto.msdata WHERE key_num = @p0", iKey)))
        Finally
            DeleteMsdata_(iKey)
        End Try
    End Sub
End Class

''' <summary>
''' Cls_WebData (and CSmsdb, CFtpEx under it) against the web centre stand-in, its FTP server and
''' the database, with the sample member 900000001 and its JWNET subscriber 1234567. The centre's
''' clock is set inside the service hours the code checks.
''' </summary>
Public Class WebDataTests
    Inherits ProgramTest

    Private Const MEMBER As Integer = 900000001
    Private Const H_CODE As Integer = 95011
    Private Shared ReadOnly SJIS As Text.Encoding = Text.Encoding.GetEncoding("Shift_JIS")

    ''' <summary>The program's setup for a run mode, with the centre's clock at 10:00 today.</summary>
    Private Shared Function NewWeb_(ByVal iKbn As Integer, Optional ByVal iHour As Integer = 10) As RALBETO.Cls_WebData
        TestEnv.SetCenterClock(Now.Date.AddHours(iHour))
        Return New RALBETO.Cls_WebData(iKbn)
    End Function

    ''' <summary>A reply file's lines split on commas with the quotes dropped, as the code reads them.</summary>
    Private Shared Function ReadReply_(ByVal oWeb As RALBETO.Cls_WebData, ByVal sFile As String) As List(Of String())
        Return File.ReadAllLines(sFile, SJIS).Select(Function(s) s.Split(","c).Select(Function(x) oWeb.CutQuot_(x)).ToArray).ToList
    End Function

    ''' <summary>The rows the centre holds for the member's table, or none.</summary>
    Private Shared Function CentreRows_(ByVal iTb As Integer) As List(Of String())
        Dim sFile As String = "/var/lib/webcenter/m" & MEMBER & "/t" & iTb & ".csv"
        If Not File.Exists(sFile) Then Return New List(Of String())
        Return File.ReadAllLines(sFile).Select(Function(s) s.TrimStart(ChrW(&HFEFF)).Split(","c)).ToList
    End Function

    ''' <summary>Waits (up to 60 s) for the centre's row whose first field is sKey and seventh sTel; Nothing for gone.</summary>
    Private Shared Function WaitCentre_(ByVal iTb As Integer, ByVal sKey As String, ByVal sTel As String) As String()
        Dim dtEnd As Date = Now.AddSeconds(60)
        Dim r As String()
        Do
            r = CentreRows_(iTb).FirstOrDefault(Function(x) x(0) = sKey)
            If If(sTel Is Nothing, r Is Nothing, r IsNot Nothing AndAlso r(6) = sTel) Then Exit Do
            TestEnv.Pump(500)
        Loop While Now < dtEnd
        Return r
    End Function

    <Fact>
    Public Sub SetupReadsTheServerNumberThatSetRalbetoCodeStored()
        Dim sOld1 As String = RALBETO.CSmsdb.GetRalbetoCode(1001, 13, 1)
        Dim sOld2 As String = RALBETO.CSmsdb.GetRalbetoCode(1001, 13, 2)
        Dim bHad As Boolean = RALBETO.CSmsdb.IsRalbetoCode(1001, 13)
        Try
            ' Server 5 cached today: setup takes it without asking usesvr.php and connects.
            Assert.True(RALBETO.CSmsdb.SetRalbetoCode(1001, 13, "5", Now.ToString("yyyy/MM/dd"), 1, "hE"))
            Using oWeb As RALBETO.Cls_WebData = NewWeb_(1)
                Assert.Equal("5", oWeb.GetAspNo(MEMBER, 1))
                Assert.True(oWeb.RalbetoIDCheck(True, ""))
            End Using
            ' A server number the code does not know leaves no FTP server: the member check fails.
            Assert.True(RALBETO.CSmsdb.SetRalbetoCode(1001, 13, "9", Now.ToString("yyyy/MM/dd"), 1, "hE"))
            Using oWeb As RALBETO.Cls_WebData = NewWeb_(1)
                Assert.False(oWeb.RalbetoIDCheck(True, ""))
            End Using
            ' Cached on another day: the centre is asked again (the member's server is 2).
            Assert.True(RALBETO.CSmsdb.SetRalbetoCode(1001, 13, "9", "2020/01/01", 1, "hE"))
            Using oWeb As RALBETO.Cls_WebData = NewWeb_(1)
                Assert.Equal("2", oWeb.GetAspNo(MEMBER, 1))
                Assert.True(oWeb.RalbetoIDCheck(True, ""))
            End Using
        Finally
            If bHad Then
                RALBETO.CSmsdb.SetRalbetoCode(1001, 13, sOld1, sOld2, 1, "")
            Else
                TestEnv.Exec("DELETE FROM ralbeto.RALBETO_CODE WHERE CODE_ID = 1001 AND CODE_NO = 13")
            End If
        End Try
    End Sub

    <Fact>
    Public Sub FtpUploadsAFileAndDownloadsItBack()
        ' The password the code sends (Cls_WebData's constant), as FtpOpen_ passes it.
        Dim sPass As String = CStr(GetType(RALBETO.Cls_WebData).GetField("WEBDATA_PASS", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetRawConstantValue())
        Dim sName As String = "hE_" & Guid.NewGuid().ToString("N") & "_INP.DAT"
        Dim sLocal As String = Path.Combine(Path.GetTempPath(), sName)
        Dim sBack As String = sLocal & ".back"
        File.WriteAllText(sLocal, "1,1,テスト" & vbCrLf, Text.Encoding.GetEncoding("EUC-JP"))
        Dim oFtp As New RALBETO.CFtpEx("www4.webcenter.example", "./", "html", sPass, 21)
        Try
            oFtp.RemotePath = "/home/html/upload/"
            Assert.True(oFtp.UploadFileEx(sLocal, False))
            Assert.True(oFtp.SetPermissionEx(sName, "0777"))
            Assert.True(oFtp.FileExists(sName))
            Assert.Equal({sName}, oFtp.GetFiles(sName))

            Assert.True(oFtp.DownloadFileEx(sName, sBack, False))
            Assert.Equal(File.ReadAllBytes(sLocal), File.ReadAllBytes(sBack))

            oFtp.RemotePath = "/home/html/upload/"
            Assert.True(oFtp.DeleteFile(sName))
            Assert.False(oFtp.FileExists(sName))
        Finally
            oFtp.Closed()
            File.Delete(sLocal)
            File.Delete(sBack)
        End Try
    End Sub

    <Theory>
    <InlineData(1)>
    <InlineData(9)>
    Public Sub ServiceHoursAndMaintenanceChecksPassInsideTheHours(ByVal iKbn As Integer)
        Using d As New Dialogs()
            Using oWeb As RALBETO.Cls_WebData = NewWeb_(iKbn)
                Assert.Equal(MEMBER, oWeb.Get_RalbetoID)
                Assert.True(oWeb.MaintenanceEx(True, True, False, False))
                Assert.True(oWeb.RalbetoIDCheck(True, ""))
            End Using
            Assert.Empty(d.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub OutsideTheServiceHoursOfTheCentresClockNothingIsSent()
        Using d As New Dialogs()
            ' 03:00 at the centre: kind 1 may not use the centre at all (04:00-23:50).
            Using oWeb As RALBETO.Cls_WebData = NewWeb_(1, 3)
                Assert.False(oWeb.RalbetoIDCheck(True, ""))
            End Using
            Assert.Contains(d.Messages, Function(m) m.Contains("利用時間外"))
            d.Messages.Clear()
            ' 19:00: kind 9 may not reach JWNET (09:00-18:00); nothing is uploaded.
            Using oWeb As RALBETO.Cls_WebData = NewWeb_(9, 19)
                Dim sUp As String = oWeb.GetUpFile
                File.WriteAllText(sUp, "")
                Try
                    Assert.False(oWeb.Edi_UploadEx(sUp, oWeb.GetDwFile(sUp), True, False))
                Finally
                    File.Delete(sUp)
                End Try
            End Using
            ' The message names the hours kind 9 has.
            Assert.Contains(d.Messages, Function(m) m.Contains("接続時間外") AndAlso m.Contains("９：００～１８：００"))
        End Using
        TestEnv.SetCenterClock(Now.Date.AddHours(10))
    End Sub

    <Fact>
    Public Sub MasterRowUploadedReachesTheCentreAndItsDeleteToo()
        TestEnv.Exec("DELETE FROM ralbeto.m01 WHERE h_code = @p0", H_CODE)
        ' The telephone number marks this run's row at the centre.
        Dim sTel As String = Now.ToString("HHmmssfff")
        TestEnv.Exec("INSERT INTO ralbeto.m01 (h_code, kana, name, adr1, adr2, tel, r_kbn, u_date, u_tanto, RALBETO_ID, EDI_NO) VALUES (@p0, N'ｹﾝｼｮｳ', N'検証運輸株式会社', N'東京都品川区', N'2-3', @p1, 0, @p2, 1, @p3, '')", H_CODE, sTel, #2026/04/01#, MEMBER)
        Try
            Using d As New Dialogs()
                Using oWeb As RALBETO.Cls_WebData = NewWeb_(1)
                    Dim dt As RALBETO.dsAspData.m01DataTable
                    Using da As New RALBETO.dsAspDataTableAdapters.m01TableAdapter
                        dt = da.GetDataByKey(H_CODE)
                    End Using
                    Assert.True(oWeb.Edi_UpDate(dt(0), 1, 1))
                    oWeb.Edi_UpLoad()
                    Dim r As String() = WaitCentre_(1, H_CODE.ToString, sTel)
                    Assert.NotNull(r)
                    Assert.Equal({"ケンショウ", "検証運輸株式会社", "", "東京都品川区", "2-3", sTel}, r.Skip(1).Take(6).ToArray)

                    Assert.True(oWeb.Edi_UpDate(dt(0), 1, 3))
                    oWeb.Edi_UpLoad()
                    Assert.Null(WaitCentre_(1, H_CODE.ToString, Nothing))
                End Using
                Assert.Empty(d.Messages)
            End Using
        Finally
            TestEnv.Exec("DELETE FROM ralbeto.m01 WHERE h_code = @p0", H_CODE)
        End Try
    End Sub

    ''' <summary>A D33 download request by manifest number range, as frmWebDownload writes it.</summary>
    Private Shared Function D33_(ByVal sPas As String, ByVal sFrom As String, ByVal sTo As String) As RALBETO.CWebUtl.JwnetTrans
        Dim t As New RALBETO.CWebUtl.JwnetTrans
        t.sEdi = RALBETO.CAsp.GetM01(1, 21)
        t.sPas = sPas
        t.sLno = "D33" : t.sFno = "3101" : t.iComp = 2 : t.sFrom = sFrom : t.sTo = sTo
        t.iCsv06 = 1 : t.iCsv07 = 1 : t.iCsv08 = 1 : t.iCsv09 = 1 : t.iCsv10 = 1 : t.iCsv11 = 1 : t.iCsv12 = 1
        t.iCsv13 = 1 : t.iCsv14 = 1 : t.iCsv15 = 1 : t.iCsv16 = 0 : t.iCsv17 = 0 : t.iCsv18 = 1
        Return t
    End Function

    ''' <summary>Writes the request, sends it through the centre to JWNET and returns the reply's lines.</summary>
    Private Shared Function Exchange_(ByVal oWeb As RALBETO.Cls_WebData, ByVal t As RALBETO.CWebUtl.JwnetTrans) As List(Of String())
        Dim sUp As String = oWeb.GetUpFile
        Dim sDw As String = oWeb.GetDwFile(sUp)
        Try
            oWeb.WriteJwnetTrans(sUp, t, Nothing)
            Assert.True(oWeb.Edi_UploadEx(sUp, sDw, True, False))
            Return ReadReply_(oWeb, sDw)
        Finally
            File.Delete(sUp)
            File.Delete(sDw)
        End Try
    End Function

    <Fact>
    Public Sub DownloadByNumberRangeBringsTheSubscribersManifestsAndNoneFoundOtherwise()
        Using d As New Dialogs()
            Using oWeb As RALBETO.Cls_WebData = NewWeb_(9)
                Dim oRep As List(Of String()) = Exchange_(oWeb, D33_("edipass1", "10000000001", "10000000010"))
                Assert.Equal("3", oRep.Single(Function(x) x(0) = "HR1")(9))
                Dim oHr2 As String() = oRep.Single(Function(x) x(0) = "HR2")
                Assert.Equal({"1234567", "0"}, {oHr2(2), oHr2(5)})
                ' 10000000010 is another discharger's manifest with other carriers: not this subscriber's.
                Dim oR18 As List(Of String()) = oRep.Where(Function(x) x(0) = "R18").ToList
                Assert.Equal({"10000000001", "10000000002", "10000000003"}, oR18.Select(Function(x) x(2)).ToArray)
                Assert.All(oR18, Sub(x) Assert.Equal("1234567", x(15)))
                Assert.Contains(oRep, Function(x) x(0) = "R19")

                oRep = Exchange_(oWeb, D33_("edipass1", "10000000900", "10000000999"))
                Assert.DoesNotContain(oRep, Function(x) x(0) = "R18")
                Assert.Equal("EB50005", oRep.Single(Function(x) x(0) = "E01")(2))

                ' The subscriber's password is checked: a wrong one is refused (HR2 status 1, EE02002).
                oRep = Exchange_(oWeb, D33_("wrongpass", "10000000001", "10000000010"))
                Assert.Equal("1", oRep.Single(Function(x) x(0) = "HR2")(5))
                Assert.Equal("EE02002", oRep.Single(Function(x) x(0) = "E01")(2))
                Assert.DoesNotContain(oRep, Function(x) x(0) = "R18")
            End Using
            Assert.Empty(d.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub NoticeRequestComesBackAsNoticesTheProgramReads()
        Using d As New Dialogs()
            Using oWeb As RALBETO.Cls_WebData = NewWeb_(1)
                Dim dtKey As New DataTable
                dtKey.Columns.Add("edi_no")
                dtKey.Columns.Add("edi_pass")
                dtKey.Rows.Add("1234567", "edipass1")
                Dim sUp As String = oWeb.GetUpFile
                Dim sDw As String = oWeb.GetDwFile(sUp)
                Dim dtNote As New RALBETO.dsSanpaiWEB.dtNoticeDataTable
                Dim dtErr As New RALBETO.dsSanpaiWEB.dtE01DataTable
                Try
                    ' All notices (read ones too), of every kind, from April 2025 on.
                    Assert.True(oWeb.WriteJwnetInfo(sUp, dtKey.Select(), "1", "3", "20250401", "20251231"))
                    Assert.True(oWeb.Edi_UpLoad(sUp, sDw, True))
                    oWeb.ReadJwnetFile(sDw, dtNote, Nothing, Nothing, dtErr)
                Finally
                    File.Delete(sUp)
                    File.Delete(sDw)
                End Try
                Assert.True(dtNote.Count >= 3)
                Dim n As RALBETO.dsSanpaiWEB.dtNoticeRow = dtNote.Cast(Of RALBETO.dsSanpaiWEB.dtNoticeRow).First(Function(x) x.NoteCd = 110)
                Assert.Equal("1234567", n.EdiNo)
                Assert.Equal(10000000002D, n.m_no)
                Assert.Equal(20250412, n.NoteDate)
                Assert.Equal("東京運搬株式会社", n.Connect1)
                Assert.Equal("運搬量の修正", n.memo)
                Assert.Equal(0, dtErr.Count)
            End Using
            Assert.Empty(d.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub ReservationListBringsBackTheManifestsReservedAndWrongMemberPasswordIsRefused()
        Dim iKey As Integer
        Using da As New RALBETO.dsAspDataTableAdapters.msdataTableAdapter
            Dim dt As New RALBETO.dsAspData.msdataDataTable
            Dim dr As RALBETO.dsAspData.msdataRow = dt.NewmsdataRow()
            dr.h_code = 1 : dr.j_code = 1 : dr.m_date = Now.Date : dr.quant = 1.5D : dr.s_code = 1 : dr.sj_code = 1
            dr.u_date = Now : dr.u_tanto = 1
            dt.AddmsdataRow(dr)
            da.Update(dt)
            iKey = dr.key_num
        End Using
        Dim sList As String = ""
        Try
            Using d As New Dialogs()
                Using oWeb As RALBETO.Cls_WebData = NewWeb_(1)
                    ' Sending a manifest (table 24) reserves it for JWNET.
                    Dim dtMs As RALBETO.dsAspData.msdataDataTable
                    Using da As New RALBETO.dsAspDataTableAdapters.msdataTableAdapter
                        dtMs = da.GetDataByKey(iKey)
                    End Using
                    Assert.True(oWeb.Edi_UpDate(dtMs(0), 24, 1))
                    oWeb.Edi_UpLoad()
                    Dim dtEnd As Date = Now.AddSeconds(60)
                    Do
                        TestEnv.Pump(500)
                        File.Delete(oWeb.GetSanpaiLocalTextPath & "YoyakuList.dat")
                        oWeb.EdiYoyakuList(1, Now.ToString("yyyy/MM/dd"), Now.ToString("yyyy/MM/dd"), "RALBETO_ASP_" & MEMBER & "_hE_YoyakuList.dat")
                        sList = File.ReadAllText(oWeb.GetSanpaiLocalTextPath & "YoyakuList.dat", Text.Encoding.GetEncoding("EUC-JP"))
                    Loop Until sList.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries).Any(Function(x) x.StartsWith(iKey & ",")) OrElse Now > dtEnd
                    Dim f As String() = sList.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries).First(Function(x) x.StartsWith(iKey & ",")).Split(","c)
                    Assert.Equal("1", f(50))             ' 1 = register

                    ' Cancel the reservation as frmWebRemove does.
                    Dim sRet As String = ""
                    Assert.True(oWeb.DirectPhpOpenEnc(oWeb.GetAspServer & "/removeat.php", "no=" & f(49), sRet, "EUC-JP", Nothing, Nothing))
                    Assert.Equal("", sRet)

                    ' The member's password is checked by the centre (frmWebDataDel's call).
                    Assert.True(oWeb.DirectPhpOpen("https://www3.datahost.example/UseDataDel.php", "ralbeto_id=" & MEMBER & "&pass=wrong&table=1&key=" & H_CODE, sRet))
                    Assert.StartsWith("NG", sRet)
                End Using
                Assert.Empty(d.Messages)
            End Using
        Finally
            TestEnv.Exec("DELETE FROM ralbeto.msdata WHERE key_num = @p0", iKey)
        End Try
    End Sub
End Class
