' Restores a form's saved position and size from a .Pos file named after the application, with
' extra checks when several screens are attached. Move hands the single-screen case to the base
' class. With several screens it reads the entry stored under the form name plus m_sAdd, clamps
' the values and rejects positions beyond the combined screen extents. reSizeCenterWindow takes
' only the saved size, then lets the base class centre the form.
Imports System
Imports Microsoft.VisualBasic
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Reflection

''' <summary>
''' フォームの復帰クラス
''' </summary>
''' <remarks>フォーム単位で移動できます</remarks>
Public Class CFormPosEx
    Inherits CFormPos

#Region "コンストラクタ"

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' フォーム単位での移動を行う場合このコンストラクタを使用してください
    ''' </summary>
    ''' <param name="sAdd">フォームの後に連結する文字列</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal sAdd As String)
        MyBase.New(sAdd)
    End Sub

#End Region

    Public Overloads Function Move(ByRef vF As Form) As Boolean
        Dim bRc As Boolean = False

        ' MultiDisplay_ is false for zero or one screen, so the base Move handles those cases.
        If MultiDisplay_() = False Then
            bRc = MyBase.Move(vF)
        Else

            Dim sor As String = ""
            Dim x As Integer = 0
            Dim y As Integer = 0
            Dim w As Integer = 0
            Dim h As Integer = 0
            Dim iDW As Integer = 0
            Dim iDH As Integer = 0


            Dim [oF] As New CLocalFile("Pos", My.Application.Info.AssemblyName + ".Pos")
            [oF].DirEx = GetDir()
            sor = [oF].Read(vF.Name + m_sAdd)

            ' With no saved entry the form is left untouched and False is returned.
            If sor = "" Then Return bRc

            ' Fields 1 to 4 are x, y, width and height, and field 0 is not read. A missing or
            ' non-numeric field raises before the Try below, so the exception reaches the caller.
            Dim tk() As String = sor.Split(","c)
            x = CInt(tk(1))
            If x < 0 Then x = 0
            y = CInt(tk(2))
            If y < 0 Then y = 0
            w = CInt(tk(3))
            ' Width is raised to at least 200 and height to at least 100, so a saved 150 by 80
            ' becomes 200 by 100.
            If w < 200 Then w = 200
            h = CInt(tk(4))
            If h < 100 Then h = 100

            iDW = Screen.GetWorkingArea(vF).Width
            iDH = Screen.GetWorkingArea(vF).Height

            If x < 0 Then x = 0
            If y < 0 Then y = 0

            Dim oScreen As Screen
            Dim screenWidth As Integer = 0
            Dim screenHeight As Integer = 0
            Dim mtFlg1 As Boolean = False
            Dim mtFlg2 As Boolean = False

            ' Each screen adds its own X plus Width to the running total. With two 1920-wide
            ' screens at X 0 and 1920, the totals are 1920 and then 5760, so a saved x of 3000
            ' passes on the second screen.
            For Each oScreen In Screen.AllScreens
                screenWidth += oScreen.Bounds.X + oScreen.Bounds.Width
                screenHeight += oScreen.Bounds.Y + oScreen.Bounds.Height

                If mtFlg1 = False Then
                    If x < screenWidth Then
                        mtFlg1 = True
                    End If
                End If
                If mtFlg2 = False Then
                    If y < screenHeight Then
                        mtFlg2 = True
                    End If
                End If

            Next

            ' The form is moved only when both x and y fell below a running total; otherwise False
            ' is returned and the form stays where it is.
            If mtFlg1 Then
                If mtFlg2 Then
                Else
                    Return False
                End If
            Else
                Return False
            End If


            Try

                If m_bNoPos = False Then vF.Location = New Point(x, y)
                If m_bNoSize = False AndAlso vF.FormBorderStyle <> System.Windows.Forms.FormBorderStyle.FixedDialog Then
                    vF.Size = New Size(w, h)
                Else
                    '2017/04/27 タイトルバーが下からw8pixel文だけオーバーしているとき（実際の位置でl_f_SetWindowPos_ApiでリサイズするとOK）、上部にマウスを持って行っても移動できなかったのを修正
                    vF.Size = New Size(vF.Size.Width, vF.Size.Height)
                End If

                bRc = True
            Catch ex As Exception
                ' Any exception while setting Location or Size is reported as False instead of
                ' being raised.
                bRc = False
            End Try
        End If

        Return bRc
    End Function

    Public Sub reSizeCenterWindow(ByRef pvF As Form, vBack As Form, Optional iX As Integer = 0, Optional iY As Integer = 0)
        Dim sor As String = New CLocalFile("Pos", My.Application.Info.AssemblyName + ".Pos") With {
            .DirEx = GetDir()
        }.Read(pvF.Name + m_sAdd)

        If sor <> "" Then

            Dim tk() As String = sor.Split(","c)
            Dim w As Integer
            Dim h As Integer

            w = CInt(tk(3))
            If w < 200 Then w = 200
            h = CInt(tk(4))
            If h < 100 Then h = 100

            pvF.Size = New Size(w, h)
        End If

        ' Centring runs even when no size was saved, and in that case the form keeps its current
        ' size.
        MyBase.CenterWindow(pvF, vBack, iX, iY)
    End Sub

    Private Function MultiDisplay_() As Boolean
        Dim s() As Screen = Screen.AllScreens
        Dim b As Boolean = False
        If s.GetLength(0) > 1 Then
            b = True
        Else
            b = False
        End If
        Return b
    End Function

End Class
