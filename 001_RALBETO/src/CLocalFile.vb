Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Text

''' <summary>
''' ローカル設定ファイル（セクション単位の キー=値）
''' </summary>
''' <remarks>
''' The file holds "[section]" lines, each followed by its "key=value" lines. It lies in DirEx, or
''' in the program's folder while DirEx is empty.
''' </remarks>
Public Class CLocalFile

    ''' <summary>
    ''' Section, file name and folder are set at construction or through DirEx; every Read and Write
    ''' reopens the file with them.
    ''' </summary>
    Private m_sSection As String = ""
    Private m_sFile As String = ""
    Private m_sDir As String = ""

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="sSection">セクション名</param>
    ''' <param name="sFile">ファイル名</param>
    Public Sub New(ByVal sSection As String, ByVal sFile As String)
        m_sSection = sSection
        m_sFile = sFile
    End Sub

    ''' <summary>
    ''' ファイルを置くフォルダ
    ''' </summary>
    Public Property DirEx() As String
        Get
            Return m_sDir
        End Get
        Set(ByVal value As String)
            m_sDir = value
        End Set
    End Property

    ''' <summary>
    ''' 値の読込み（ない場合は ""）
    ''' </summary>
    Public Function Read(ByVal sKey As String) As String
        ' The whole file is read on every call. A missing or unreadable file gives no lines, and
        ' so the result is "".
        Dim sLines() As String = ReadLines_()
        Dim iLine As Integer = FindKey_(sLines, sKey)

        If iLine < 0 Then Return ""
        ' The value is everything after the first "=", so "key=a=b" yields "a=b".
        Return sLines(iLine).Substring(sLines(iLine).IndexOf("="c) + 1)
    End Function

    ''' <summary>
    ''' 値の書込み（キーがなければ追加）
    ''' </summary>
    Public Function Write(ByVal sKey As String, ByVal sValue As String) As Boolean
        Dim oLines As New List(Of String)(ReadLines_())
        Dim iLine As Integer = FindKey_(oLines.ToArray, sKey)

        If iLine >= 0 Then
            ' An existing key line is replaced entirely, using the key spelling passed in.
            oLines(iLine) = sKey & "=" & sValue
        Else
            Dim iSec As Integer = FindSection_(oLines.ToArray)
            If iSec < 0 Then
                ' When the section does not exist yet, it is appended at the end of the file
                ' together with the key.
                oLines.Add("[" & m_sSection & "]")
                oLines.Add(sKey & "=" & sValue)
            Else
                ' The new key goes to the end of its section.
                Dim iIns As Integer = iSec + 1
                ' The scan stops at the next line that starts with "[" or at the end of the file.
                Do While iIns < oLines.Count AndAlso oLines(iIns).Trim.StartsWith("[") = False
                    iIns += 1
                Loop
                oLines.Insert(iIns, sKey & "=" & sValue)
            End If
        End If

        Try
            If Directory.Exists(GetDir_()) = False Then Directory.CreateDirectory(GetDir_())
            ' The whole file is rewritten as UTF-8. A failure to create the folder or to write
            ' returns False, and the value is not saved.
            File.WriteAllLines(GetPath_(), oLines.ToArray, Encoding.UTF8)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Function GetDir_() As String
        ' An empty DirEx falls back to the folder of the executing assembly.
        If m_sDir Is Nothing OrElse m_sDir = "" Then
            Return Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location)
        End If
        Return m_sDir
    End Function

    Private Function GetPath_() As String
        Return Path.Combine(GetDir_(), m_sFile)
    End Function

    Private Function ReadLines_() As String()
        Try
            If File.Exists(GetPath_()) Then Return File.ReadAllLines(GetPath_(), Encoding.UTF8)
        Catch ex As Exception
        End Try
        Return New String() {}
    End Function

    Private Function FindSection_(ByVal sLines() As String) As Integer
        For i As Integer = 0 To sLines.GetLength(0) - 1
            ' Section names match case-insensitively after trimming, and the first match wins.
            If String.Compare(sLines(i).Trim, "[" & m_sSection & "]", True) = 0 Then Return i
        Next
        Return -1
    End Function

    Private Function FindKey_(ByVal sLines() As String, ByVal sKey As String) As Integer
        Dim iSec As Integer = FindSection_(sLines)

        If iSec < 0 Then Return -1
        ' Only the lines up to the next section header are searched.
        For i As Integer = iSec + 1 To sLines.GetLength(0) - 1
            If sLines(i).Trim.StartsWith("[") Then Exit For
            Dim iEq As Integer = sLines(i).IndexOf("="c)
            ' Keys are trimmed and match case-insensitively. A line that starts with "=" has no
            ' key and is skipped.
            If iEq > 0 AndAlso String.Compare(sLines(i).Substring(0, iEq).Trim, sKey, True) = 0 Then Return i
        Next
        Return -1
    End Function

End Class
