Option Explicit On

''' <summary>
''' 積替保管場所マスタの登録画面（m04）
''' </summary>
Public Class frmMaster_M04

    Public Sub New()
        InitializeComponent()
        ' The typed code column starts with a full-width "ｊ". DbColumn_ falls back to the
        ' half-width name for SQL.
        SetMaster_("m04", CWebUtl.TB_M04, New dsAspData.m04DataTable, "ｊ_code", "t_code", "運搬受託者")
    End Sub

    ''' <summary>
    ''' 運搬受託者コード
    ''' </summary>
    Public WriteOnly Property Oya_code() As Integer
        Set(ByVal Value As Integer)
            ' Stores the carrier code as the parent, and redisplays it if the form is open.
            SetOya_(Value)
        End Set
    End Property

    Protected Overrides Function GetOyaName_(ByVal iOya As Integer) As String
        ' The parent's name comes from M03 for the entered carrier code.
        Return CAsp.GetM03(iOya, 2)
    End Function

End Class
