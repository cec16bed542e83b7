Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>
''' ストアド等のＳＱＬスクリプトの実行
''' </summary>
''' <remarks>
''' Runs every *.sql file of a folder in name order. A file is split into batches at its "GO"
''' lines, and each batch goes to the database through CSmsdb.RunSqlQuery.
''' </remarks>
Public Class CStored

    ''' <summary>
    ''' フォルダ内のスクリプトを実行
    ''' </summary>
    ''' <param name="sFolder">スクリプトのフォルダ</param>
    ''' <returns>True：すべて成功　False：フォルダがない、または失敗したバッチあり</returns>
    Public Function RunScript(ByVal sFolder As String) As Boolean
        Dim bRet As Boolean = True

        If Directory.Exists(sFolder) = False Then Return False

        Dim sFiles() As String = Directory.GetFiles(sFolder, "*.sql")
        Array.Sort(sFiles, StringComparer.OrdinalIgnoreCase)

        For Each sFile As String In sFiles
            Dim sText As String
            ' Scripts are Shift_JIS unless they start with a byte order mark.
            Using oRead As New StreamReader(sFile, Encoding.GetEncoding("Shift_JIS"), True)
                sText = oRead.ReadToEnd
            End Using

            For Each sBatch As String In Regex.Split(sText, "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                If sBatch.Trim <> "" Then
                    If CSmsdb.RunSqlQuery(sBatch) = False Then bRet = False
                End If
            Next
        Next

        Return bRet
    End Function

End Class
