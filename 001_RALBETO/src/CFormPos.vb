Option Strict Off
Option Explicit On

Imports System.Drawing
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' フォームの位置・サイズの保存と復帰
''' </summary>
''' <remarks>
''' Each form has one entry "state,x,y,w,h" under its name (plus m_sAdd) in the section "Pos" of
''' &lt;AssemblyName&gt;.Pos in GetDir().
''' </remarks>
Public Class CFormPos

#Region "変数"
    Protected m_sAdd As String = ""             'フォーム名の後に連結する文字列
    Protected m_bNoPos As Boolean = False       '位置を復帰しない
    Protected m_bNoSize As Boolean = False      'サイズを復帰しない
#End Region

#Region "コンストラクタ"
    Public Sub New()
    End Sub

    ''' <summary>
    ''' フォーム単位での移動を行う場合このコンストラクタを使用してください
    ''' </summary>
    ''' <param name="sAdd">フォームの後に連結する文字列</param>
    Public Sub New(ByVal sAdd As String)
        m_sAdd = sAdd
    End Sub
#End Region

    ''' <summary>
    ''' サイズを復帰しない
    ''' </summary>
    Public Property NoSize() As Boolean
        Get
            Return m_bNoSize
        End Get
        Set(ByVal value As Boolean)
            m_bNoSize = value
        End Set
    End Property

    ''' <summary>
    ''' 保存フォルダ（プログラムのフォルダ）
    ''' </summary>
    Public Function GetDir() As String
        Return Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location)
    End Function

    ''' <summary>
    ''' 位置・サイズの保存
    ''' </summary>
    Public Sub Save(ByVal vF As Form)
        ' A minimised or maximised form keeps the bounds it has when restored.
        Dim r As Rectangle = If(vF.WindowState = FormWindowState.Normal, vF.Bounds, vF.RestoreBounds)

        With New CLocalFile("Pos", Assembly.GetExecutingAssembly().GetName().Name + ".Pos")
            .DirEx = GetDir()
            .Write(vF.Name + m_sAdd, CInt(vF.WindowState).ToString & "," & r.X & "," & r.Y & "," & r.Width & "," & r.Height)
        End With
    End Sub

    ''' <summary>
    ''' 保存した位置・サイズへ復帰
    ''' </summary>
    ''' <returns>False：保存なし、または画面外</returns>
    Public Function Move(ByRef vF As Form) As Boolean
        Dim oFile As New CLocalFile("Pos", Assembly.GetExecutingAssembly().GetName().Name + ".Pos")
        Dim sor As String
        Dim x As Integer
        Dim y As Integer
        Dim w As Integer
        Dim h As Integer

        oFile.DirEx = GetDir()
        sor = oFile.Read(vF.Name + m_sAdd)
        If sor = "" Then Return False

        Try
            ' The same minimums as CFormPosEx: 0,0 at least, and 200 by 100.
            Dim tk() As String = sor.Split(","c)
            x = Math.Max(CInt(tk(1)), 0)
            y = Math.Max(CInt(tk(2)), 0)
            w = Math.Max(CInt(tk(3)), 200)
            h = Math.Max(CInt(tk(4)), 100)
        Catch ex As Exception
            Return False
        End Try

        ' The top left corner must lie on the screen.
        Dim rArea As Rectangle = Screen.PrimaryScreen.WorkingArea
        If x >= rArea.Right OrElse y >= rArea.Bottom Then Return False

        vF.StartPosition = FormStartPosition.Manual
        If m_bNoPos = False Then vF.Location = New Point(x, y)
        If m_bNoSize = False AndAlso vF.FormBorderStyle <> FormBorderStyle.FixedDialog Then
            vF.Size = New Size(w, h)
        End If

        Return True
    End Function

    ''' <summary>
    ''' 画面の中央に表示
    ''' </summary>
    Public Sub CenterWindow(ByRef vF As Form)
        CenterWindow(vF, Nothing, 0, 0)
    End Sub

    ''' <summary>
    ''' 親フォーム（Nothing の場合は画面）の中央に表示
    ''' </summary>
    ''' <param name="vF">フォーム</param>
    ''' <param name="vBack">親フォーム</param>
    ''' <param name="iX">横のずれ</param>
    ''' <param name="iY">縦のずれ</param>
    Public Sub CenterWindow(ByRef vF As Form, ByVal vBack As Form, ByVal iX As Integer, ByVal iY As Integer)
        Dim rArea As Rectangle = Screen.GetWorkingArea(vF)
        Dim rBack As Rectangle = If(vBack Is Nothing, rArea, vBack.Bounds)
        Dim x As Integer = rBack.X + (rBack.Width - vF.Width) \ 2 + iX
        Dim y As Integer = rBack.Y + (rBack.Height - vF.Height) \ 2 + iY

        vF.StartPosition = FormStartPosition.Manual
        vF.Location = New Point(Math.Max(x, rArea.X), Math.Max(y, rArea.Y))
    End Sub

End Class
