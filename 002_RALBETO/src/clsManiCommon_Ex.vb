Imports System.Data.SqlClient

''' <summary>
''' マニフェスト共通処理
''' </summary>
Public Class clsManiCommon_Ex

    Private m_iWeb As Integer = 0

    Public Sub New(ByVal iWeb As Integer)
        m_iWeb = iWeb
    End Sub

    ''' <summary>
    ''' 廃棄物名称マスタ（M102）に登録された処理区分・処分方法をセットする
    ''' </summary>
    ''' <param name="iKeyNum">マニフェスト登録番号（未使用時は0）</param>
    ''' <param name="bOverWrite">True: 登録済みのコードも置き換える／False: 0のコードだけセットする</param>
    ''' <param name="iKind">種類コード</param>
    ''' <param name="iName">名称コード</param>
    ''' <param name="iCoCode">処理区分（入出力）</param>
    ''' <param name="iShCode">処分方法（入出力）</param>
    ''' <param name="iRow">種類の行番号（未使用時は0）</param>
    ''' <returns>True: M102 に処理区分があった</returns>
    Public Function SetMkindbyM102(ByVal iKeyNum As Integer, ByVal bOverWrite As Boolean,
                                   ByVal iKind As Integer, ByVal iName As Integer,
                                   ByRef iCoCode As Integer, ByRef iShCode As Integer,
                                   ByVal iRow As Integer) As Boolean
        ' Both values stay 0 when there is no row or when the column is NULL.
        Dim iCo As Integer = 0
        Dim iSh As Integer = 0

        Using cn As New SqlConnection(My.MySettings.Default.RALBETODataConnectionString)
            Using cmd As New SqlCommand("SELECT co_code, sh_code FROM ralbeto.m102 WHERE kind_code = @kind_code AND name_code = @name_code", cn)
                cmd.Parameters.Add("@kind_code", SqlDbType.Int).Value = iKind
                cmd.Parameters.Add("@name_code", SqlDbType.Int).Value = iName
                cn.Open()
                Using rd As SqlDataReader = cmd.ExecuteReader()
                    ' Only the first row of the result is read.
                    If rd.Read() Then
                        If Not rd.IsDBNull(0) Then iCo = CInt(rd.GetValue(0))
                        If Not rd.IsDBNull(1) Then iSh = CInt(rd.GetValue(1))
                    End If
                End Using
            End Using
        End Using

        ' No row, a NULL co_code or a co_code of 0 all return False and leave the caller's ByRef
        ' values untouched.
        If iCo = 0 Then Return False

        ' 処理区分と処分方法は組で扱う
        If bOverWrite OrElse iCoCode = 0 OrElse iShCode = 0 Then
            iCoCode = iCo
            iShCode = iSh
        End If
        ' True means M102 had a processing class, even when bOverWrite was False and both codes
        ' were kept.
        Return True
    End Function

End Class
