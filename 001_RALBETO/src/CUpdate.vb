Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Windows.Forms

''' <summary>
''' データベースの更新（システム単位の更新スクリプト）
''' </summary>
''' <remarks>
''' The update scripts of a system lie in C:\Soft\RALBETO\Dat\Update\&lt;system ID&gt; and are run
''' through CStored. Unless NoCheck is set, the user is asked first.
''' </remarks>
Public Class CUpdate

    Private Const UPDATE_DIR As String = "C:\Soft\RALBETO\Dat\Update\"

    Private m_iSystem As Integer = 0
    Private m_bNoCheck As Boolean = False

    ''' <param name="iSystem">システムＩＤ（1024＝産廃ＷＥＢ）</param>
    Public Sub New(ByVal iSystem As Integer)
        m_iSystem = iSystem
    End Sub

    ''' <summary>
    ''' True：確認なしで更新する
    ''' </summary>
    Public Property NoCheck() As Boolean
        Get
            Return m_bNoCheck
        End Get
        Set(ByVal value As Boolean)
            m_bNoCheck = value
        End Set
    End Property

    ''' <summary>
    ''' 更新の実行
    ''' </summary>
    ''' <returns>True：更新なし、または成功</returns>
    Public Function UpdateDB() As Boolean
        Dim sDir As String = UPDATE_DIR & m_iSystem.ToString

        If Directory.Exists(sDir) = False OrElse Directory.GetFiles(sDir, "*.sql").GetLength(0) = 0 Then Return True

        If m_bNoCheck = False Then
            If MessageBox.Show("データベースを更新します。よろしいですか？", "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then
                Return False
            End If
        End If

        Return (New CStored).RunScript(sDir)
    End Function

End Class
