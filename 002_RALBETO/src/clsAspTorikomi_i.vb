Imports System.Data.SqlClient

''' <summary>
''' ＷＥＢデータ取込み時のチェック
''' </summary>
Public Class clsAspTorikomi_i
    Implements IDisposable

    Private m_cn As SqlConnection = Nothing

    ''' <summary>
    ''' 取込み先のマニフェストを更新できるか
    ''' </summary>
    ''' <remarks>
    ''' A manifest with at most one kind row (msdataKind) can be updated; one with several kinds only
    ''' when none of them is another kind than iKind, so no kind of it is lost by the import.
    ''' </remarks>
    Public Function CanUpdateMsdata(ByVal iKeyNum As Integer, ByVal iKind As Integer) As Boolean
        If m_cn Is Nothing Then
            m_cn = New SqlConnection(My.MySettings.Default.RALBETODataConnectionString)
            m_cn.Open()
        End If

        Using cmd As New SqlCommand("SELECT COUNT(*), ISNULL(SUM(CASE WHEN kind_code <> @kind_code THEN 1 ELSE 0 END), 0) " &
                                    "FROM ralbeto.msdataKind WHERE key_num = @key_num", m_cn)
            cmd.Parameters.Add("@kind_code", SqlDbType.Int).Value = iKind
            cmd.Parameters.Add("@key_num", SqlDbType.Int).Value = iKeyNum
            Using rd As SqlDataReader = cmd.ExecuteReader()
                rd.Read()
                '一種ならOK
                If CInt(rd.GetValue(0)) <= 1 Then Return True
                '他の種類がなければOK
                Return CInt(rd.GetValue(1)) = 0
            End Using
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If m_cn IsNot Nothing Then
            m_cn.Dispose()
            m_cn = Nothing
        End If
    End Sub

End Class
