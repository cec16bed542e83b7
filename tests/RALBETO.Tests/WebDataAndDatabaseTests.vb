''' <summary>
''' The program's own data access (TableAdapters, CAsp, QueriesTableAdapterUpdateDB)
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

    ''' <summary>The program's setup for a run mode, with the centre's clock at 10:00 today.</summary>
    Private Shared Function NewWeb_(ByVal iKbn As Integer, Optional ByVal iHour As Integer = 10) As RALBETO.Cls_WebData
        TestEnv.SetCenterClock(Now.Date.AddHours(iHour))
        Return New RALBETO.Cls_WebData(iKbn)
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
End Class
