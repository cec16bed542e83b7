Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module NoticeExample
    Sub Main()
        ' A listener on this machine, on the notice port (11000 unless C:\Soft\RALBETO\Dat\CListen.txt says otherwise).
        Using oListen As New UdpClient(New IPEndPoint(IPAddress.Loopback, 11000))
            Dim oUdp As New RALBETO.CUdpSend
            oUdp.Address = "127.0.0.1"
            oUdp.SendChange(New IntPtr(1234), RALBETO.CUdpSend.ID_SWEB, 5)
            Dim oFrom As New IPEndPoint(IPAddress.Any, 0)
            ' Receive blocks until one datagram arrives, so this waits for the notice; its bytes
            ' are read as Shift-JIS.
            Dim sText As String = Encoding.GetEncoding("Shift-JIS").GetString(oListen.Receive(oFrom))
            ' Tabs are shown as " | " so each tab-separated part of the notice stays readable on
            ' one console line.
            Console.WriteLine("received: " & sText.Replace(vbTab, " | ") & "  (" & oUdp.Title(RALBETO.CUdpSend.ID_SWEB) & ")")
        End Using
        Dim oUsb As New RALBETO.CUsb
        Console.WriteLine("key check: " & oUsb.Check(RALBETO.CUdpSend.ID_SWEB, "") & " (" & oUsb.Err & ")")
    End Sub
End Module
