Imports System.Net
Imports System.Net.Sockets
Imports System.Text

''' <summary>
''' Part 003: change notices (CUdpSend) and the USB licence key (CUsb).
''' </summary>
Public Class NoticeAndKeyTests

    ''' <summary>
    ''' Receive_ blocks for up to five seconds waiting for one datagram, then decodes it as
    ''' Shift-JIS and splits it on tabs, so each test can check notice fields by position; if
    ''' nothing arrives, Receive throws and the test fails rather than hanging.
    ''' </summary>
    Private Shared Function Receive_(ByVal oListen As UdpClient) As String()
        oListen.Client.ReceiveTimeout = 5000
        Dim oFrom As New IPEndPoint(IPAddress.Any, 0)
        Dim bData As Byte() = oListen.Receive(oFrom)
        Return Encoding.GetEncoding("Shift-JIS").GetString(bData).Split(ControlChars.Tab)
    End Function

    <Fact>
    Public Sub ChangeNoticeArrivesWithItsFields()
        ' The listener binds loopback port 11000 before anything is sent, because a datagram sent
        ' before the bind is lost.
        Using oListen As New UdpClient(New IPEndPoint(IPAddress.Loopback, 11000))
            Dim oUdp As New RALBETO.CUdpSend
            oUdp.Address = "127.0.0.1"
            oUdp.SendChange(New IntPtr(1234), RALBETO.CUdpSend.ID_SWEB, 5)
            ' The fields in order are the handle's value, the change code, the program ID, the
            ' number passed in, and a trailing "0".
            Assert.Equal(New String() {"1234", CStr(RALBETO.CUdpSend.UM_LASTCODE), CStr(RALBETO.CUdpSend.ID_SWEB), "5", "0"}, Receive_(oListen))

            oUdp.SendDel(New IntPtr(1), RALBETO.CUdpSend.ID_1_RO, 77)
            ' Only field 1 is checked: a deletion carries the delete code where a change carries
            ' the change code.
            Assert.Equal(CStr(RALBETO.CUdpSend.UM_DELCODE), Receive_(oListen)(1))
        End Using
    End Sub

    <Fact>
    Public Sub PopupGoesToOneAddressAndRefusesABadOne()
        Dim oUdp As New RALBETO.CUdpSend
        Using oListen As New UdpClient(New IPEndPoint(IPAddress.Loopback, 11000))
            Assert.Equal(0, oUdp.SendPopup(New IntPtr(9), "127.0.0.1", "回収します"))
            Dim sF As String() = Receive_(oListen)
            Assert.Equal(CStr(RALBETO.CUdpSend.UM_POPUP), sF(1))
            Assert.Equal("回収します", sF(5))
        End Using
        ' These calls come after the listener is closed, so only return codes are checked: an
        ' empty text gives 1 and the three-part address "127.0.1" gives 12.
        Assert.Equal(1, oUdp.SendPopup(New IntPtr(9), "127.0.0.1", ""))
        Assert.Equal(12, oUdp.SendPopup(New IntPtr(9), "127.0.1", "x"))
    End Sub

    <Fact>
    Public Sub ProgramNamesAndIdsMatch()
        Dim oUdp As New RALBETO.CUdpSend
        ' IDbyReal maps a name constant back to its ID and Title maps that ID to a display name;
        ' an unknown name gives -1, and Title of a negative ID gives an empty string.
        Assert.Equal(RALBETO.CUdpSend.ID_SWEB, oUdp.IDbyReal(RALBETO.CUdpSend.SR_SWEB))
        Assert.Equal("RALBETO-ASP", oUdp.Title(oUdp.IDbyReal(RALBETO.CUdpSend.SR_SWEB)))
        Assert.Equal(-1, oUdp.IDbyReal("not a program"))
        Assert.Equal("", oUdp.Title(-5))
    End Sub

    <Fact>
    Public Sub KeyCheckRefusesWithoutAKey()
        Dim oUsb As New RALBETO.CUsb
        ' Without a key, Check fails and leaves a non-empty Err; the overload without arguments
        ' fails too.
        Assert.False(oUsb.Check(RALBETO.CUdpSend.ID_SWEB, ""))
        Assert.NotEqual("", oUsb.Err)
        Assert.False(oUsb.Check())
    End Sub
End Class
