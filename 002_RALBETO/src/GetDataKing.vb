Imports System.Data.SqlClient
Imports System.Globalization
Imports System.Text

''' <summary>
''' RALBETO_CODE のコード番号（WEBオプション）
''' </summary>
Public Enum WebOptCodeNo
    nCodeNo_No0 = 0
End Enum

''' <summary>
''' マスタ・コード表から値を１件取得する
''' </summary>
''' <remarks>
''' Every getter runs one parameterised query on the program's database and returns "" (or 0)
''' when the row or the value is missing.
''' </remarks>
Public Class GetDataKing

    ''' <summary>
    ''' RALBETO_CODE の取得項目（CSmsdb.GetRalbetoCode の項目番号：3 = MEMO）
    ''' </summary>
    Public Enum CODERS_ITEM
        nITEM_P3 = 3
    End Enum

    ''' <summary>
    ''' コード表（RALBETO_CODE）の code_id / code_no の行から、指定した項目を返す
    ''' </summary>
    Public Shared Function GetRalbetoCodeRs(ByVal iCodeId As Integer, ByVal iCodeNo As Integer, ByVal iItem As CODERS_ITEM) As String
        Return CSmsdb.GetRalbetoCode(iCodeId, iCodeNo, iItem)
    End Function

    ''' <summary>
    ''' 文字列を Shift-JIS のバイト数で切り詰める（全角文字を途中で切らない）
    ''' </summary>
    Public Shared Function CutStr(ByVal sData As String, ByVal iByte As Integer) As String
        If sData Is Nothing Then Return ""

        Dim enc As Encoding = Encoding.GetEncoding(932)
        If enc.GetByteCount(sData) <= iByte Then Return sData

        Dim sb As New StringBuilder
        Dim iLen As Integer = 0
        Dim te As TextElementEnumerator = StringInfo.GetTextElementEnumerator(sData)
        While te.MoveNext()
            Dim s As String = te.GetTextElement()
            Dim n As Integer = enc.GetByteCount(s)
            If iLen + n > iByte Then Exit While
            sb.Append(s)
            iLen += n
        End While
        Return sb.ToString
    End Function

    ''' <summary>
    ''' 車輌マスタ（M_Car）の車輌コードから車種コードを返す
    ''' </summary>
    Public Shared Function CarKind(ByVal iCar As Integer) As Integer
        Return ToInt_(GetValue_("SELECT car_kind FROM ralbeto.M_Car WHERE auto_num = @code",
                                New SqlParameter("@code", SqlDbType.Int) With {.Value = iCar}))
    End Function

    ''' <summary>
    ''' 車種マスタ（M_Carkind）の車種名を返す
    ''' </summary>
    Public Shared Function CarKindName(ByVal iKind As Integer) As String
        Return ToStr_(GetValue_("SELECT k_name FROM ralbeto.M_Carkind WHERE k_code = @code",
                                New SqlParameter("@code", SqlDbType.Int) With {.Value = iKind}))
    End Function

    ''' <summary>
    ''' 計量伝票（scale_hed）の伝票番号から計量区分（紐付けパターン）を返す
    ''' </summary>
    Public Shared Function GetScaleNoPattern(ByVal iDenNo As Integer) As Integer
        Return ToInt_(GetValue_("SELECT scale_kbn FROM ralbeto.scale_hed WHERE den_no = @den_no",
                                New SqlParameter("@den_no", SqlDbType.Int) With {.Value = iDenNo}))
    End Function

    ''' <summary>
    ''' 担当者マスタ（Btanto）のパスワードを返す
    ''' </summary>
    Public Shared Function UserPassword(ByVal iUser As Integer) As String
        Return ToStr_(GetValue_("SELECT password FROM ralbeto.Btanto WHERE t_code = @t_code",
                                New SqlParameter("@t_code", SqlDbType.Int) With {.Value = iUser}))
    End Function

    ''' <summary>
    ''' First column of the first row, or Nothing when there is no row.
    ''' </summary>
    Private Shared Function GetValue_(ByVal sSql As String, ByVal ParamArray prms() As SqlParameter) As Object
        Using cn As New SqlConnection(My.MySettings.Default.RALBETODataConnectionString)
            Using cmd As New SqlCommand(sSql, cn)
                cmd.Parameters.AddRange(prms)
                cn.Open()
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Private Shared Function ToStr_(ByVal o As Object) As String
        If o Is Nothing OrElse IsDBNull(o) Then Return ""
        Return o.ToString
    End Function

    Private Shared Function ToInt_(ByVal o As Object) As Integer
        If o Is Nothing OrElse IsDBNull(o) Then Return 0
        Return CInt(o)
    End Function

End Class
