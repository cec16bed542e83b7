Imports System.Reflection
Imports System.Runtime.InteropServices

''' <summary>
''' 文字列・ウィンドウメッセージの共通処理
''' </summary>
Public Class CCode

    <DllImport("user32.dll", EntryPoint:="SendMessage", CharSet:=CharSet.Auto)>
    Private Shared Function SendMessage_(ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
    End Function

    ''' <summary>
    ''' 文字列から改行（CR・LF）を取り除く
    ''' </summary>
    Public Shared Function CutCrLf(ByVal sData As String) As String
        If sData Is Nothing Then Return ""
        Return sData.Replace(vbCr, "").Replace(vbLf, "")
    End Function

    ''' <summary>
    ''' ウィンドウにメッセージを送る（SendMessage）
    ''' </summary>
    ''' <remarks>
    ''' Outside Windows (Mono on Linux, no user32) the message is handed to the window procedure of
    ''' the control that owns the handle, which is what SendMessage does for a window of this thread.
    ''' </remarks>
    Public Shared Function SendMsg(ByVal hWnd As IntPtr, ByVal iMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
        If Environment.OSVersion.Platform = PlatformID.Win32NT Then
            Return SendMessage_(hWnd, iMsg, New IntPtr(wParam), New IntPtr(lParam)).ToInt32
        End If

        Dim c As Control = Control.FromHandle(hWnd)
        If c Is Nothing Then Return 0

        Dim args() As Object = {Message.Create(hWnd, iMsg, New IntPtr(wParam), New IntPtr(lParam))}
        GetType(Control).GetMethod("WndProc", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, args)
        Return CType(args(0), Message).Result.ToInt32
    End Function

End Class
