Imports System.Data.SqlClient
Imports GrapeCity.Win.Input

''' <summary>
''' マスタのコード／名称をコンボボックスにセットする
''' </summary>
''' <remarks>
''' Each list is read from the program's database with its own query and loaded as ComboItems:
''' the text is the code (the name for 処理区分 and 単位, whose combos sit over name cells), the Value
''' the code, the Description the name. Index 0 is always a blank item
''' (Value 0), which the forms treat as "nothing chosen". A filter value of 0 or less lists every
''' row (frmHimoFind fills its lists with 0 and -1 for "no narrowing").
''' </remarks>
Public Class SetComboKing

#Region " 部門・担当者 "

    ''' <summary>部門マスタ</summary>
    Public Shared Sub Bsec(ByVal pCmb As Combo)
        SetItems_(pCmb, "SELECT b_code, name FROM ralbeto.Bsec", "", "b_code", 0)
    End Sub

    ''' <summary>部門に属する担当者（退職者を除く）</summary>
    Public Shared Sub Tanto_Login_Sec(ByVal pCmb As Combo, ByVal iSec As Integer)
        SetItems_(pCmb, "SELECT t_code, name FROM ralbeto.Btanto WHERE ISNULL(retire, 0) = 0", "b_code", "t_code", iSec)
    End Sub

#End Region

#Region " マニフェスト用マスタ "

    ''' <summary>M01 排出事業者</summary>
    Public Shared Sub m01(ByVal pCmb As Combo)
        SetItems_(pCmb, "SELECT h_code, name FROM ralbeto.m01", "", "h_code", 0)
    End Sub

    ''' <summary>M02 排出事業場（排出事業者コードで絞込み）</summary>
    Public Shared Sub m02(ByVal pCmb As Combo, ByVal iHcd As Integer)
        SetItems_(pCmb, "SELECT j_code, name FROM ralbeto.m02", "h_code", "h_code, j_code", iHcd)
    End Sub

    ''' <summary>M03 運搬受託者</summary>
    Public Shared Sub m03(ByVal pCmb As Combo)
        SetItems_(pCmb, "SELECT t_code, name FROM ralbeto.m03", "", "t_code", 0)
    End Sub

    ''' <summary>M05 処分受託者</summary>
    Public Shared Sub m05(ByVal pCmb As Combo)
        SetItems_(pCmb, "SELECT s_code, name FROM ralbeto.m05", "", "s_code", 0)
    End Sub

    ''' <summary>M06 処分事業場（処分受託者コードで絞込み）</summary>
    Public Shared Sub m06(ByVal pCmb As Combo, ByVal iScd As Integer)
        SetItems_(pCmb, "SELECT j_code, name FROM ralbeto.m06", "s_code", "s_code, j_code", iScd)
    End Sub

    ''' <summary>M13 処理区分</summary>
    Public Shared Sub m13(ByVal pCmb As Combo)
        SetItems_(pCmb, "SELECT co_code, co_name FROM ralbeto.m13", "", "co_code", 0, True)
    End Sub

    ''' <summary>M102 廃棄物名称（種類コードで絞込み）</summary>
    Public Shared Sub m102(ByVal pCmb As Combo, ByVal iKind As Integer)
        SetItems_(pCmb, "SELECT name_code, name FROM ralbeto.m102", "kind_code", "kind_code, name_code", iKind)
    End Sub

    ''' <summary>M12 単位</summary>
    Public Shared Sub Unit(ByVal pCmb As Combo)
        SetItems_(pCmb, "SELECT un_code, un_name FROM ralbeto.m12", "", "un_code", 0, True)
    End Sub

#End Region

#Region " 検索画面用（同じマスタの別名） "

    ''' <summary>処理区分（M13）</summary>
    Public Shared Sub CoCode(ByVal pCmb As Combo)
        m13(pCmb)
    End Sub

    ''' <summary>M131 処分方法（処理区分コードで絞込み）</summary>
    Public Shared Sub Sho(ByVal pCmb As Combo, ByVal iCo As Integer)
        SetItems_(pCmb, "SELECT sh_code, sh_name FROM ralbeto.m131", "co_code", "co_code, sh_code", iCo)
    End Sub

    ''' <summary>排出事業者（M01）</summary>
    Public Shared Sub Hcode(ByVal pCmb As Combo)
        m01(pCmb)
    End Sub

    ''' <summary>排出事業場（M02）</summary>
    Public Shared Sub Jcode(ByVal pCmb As Combo, ByVal iHcd As Integer)
        m02(pCmb, iHcd)
    End Sub

    ''' <summary>運搬受託者（M03）</summary>
    Public Shared Sub Tcode(ByVal pCmb As Combo)
        m03(pCmb)
    End Sub

    ''' <summary>処分受託者（M05）</summary>
    Public Shared Sub Scode(ByVal pCmb As Combo)
        m05(pCmb)
    End Sub

    ''' <summary>廃棄物名称（M102）</summary>
    Public Shared Sub Nam(ByVal pCmb As Combo, ByVal iKind As Integer)
        m102(pCmb, iKind)
    End Sub

#End Region

    ''' <summary>
    ''' Runs sSelect (first column the code, second the name), narrowed by sKey = iKey when a key
    ''' column is given and iKey is above 0, and loads the rows after a blank item (with the name as text
    ''' when bName is set). The rows are read
    ''' before the combo is touched, so a failed query leaves the old list in place.
    ''' </summary>
    Private Shared Sub SetItems_(ByVal pCmb As Combo, ByVal sSelect As String, ByVal sKey As String,
                                 ByVal sOrder As String, ByVal iKey As Integer, Optional ByVal bName As Boolean = False)
        Dim lst As New List(Of KeyValuePair(Of Integer, String))
        Dim sSql As String = sSelect

        If sKey <> "" AndAlso iKey > 0 Then
            sSql &= If(sSql.Contains(" WHERE "), " AND ", " WHERE ") & sKey & " = @key"
        End If
        sSql &= " ORDER BY " & sOrder

        Using cn As New SqlConnection(My.MySettings.Default.RALBETODataConnectionString)
            Using cmd As New SqlCommand(sSql, cn)
                If sSql.Contains("@key") Then
                    cmd.Parameters.Add("@key", SqlDbType.Int).Value = iKey
                End If
                cn.Open()
                Using rd As SqlDataReader = cmd.ExecuteReader()
                    While rd.Read()
                        lst.Add(New KeyValuePair(Of Integer, String)(
                                CInt(rd.GetValue(0)),
                                If(rd.IsDBNull(1), "", rd.GetValue(1).ToString)))
                    End While
                End Using
            End Using
        End Using

        With pCmb
            If .DataSource IsNot Nothing Then .DataSource = Nothing
            .Items.Clear()
            .Items.Add(New ComboItem(0, Nothing, "", "", 0))
            For Each kv As KeyValuePair(Of Integer, String) In lst
                .Items.Add(New ComboItem(0, Nothing, If(bName, kv.Value, kv.Key.ToString), kv.Value, kv.Key))
            Next
        End With
    End Sub

End Class
