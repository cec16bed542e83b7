Option Explicit On

''' <summary>
''' 排出事業場マスタの登録画面（m02）
''' </summary>
Public Class frmMaster_M02

    Public Sub New()
        InitializeComponent()
        ' Places are numbered per company: h_code is the parent column, and its name is looked up
        ' in M01.
        SetMaster_("m02", CWebUtl.TB_M02, New dsAspData.m02DataTable, "j_code", "h_code", "排出事業者")
    End Sub

    ''' <summary>
    ''' 排出事業者コード
    ''' </summary>
    Public WriteOnly Property Oya_code() As Integer
        Set(ByVal Value As Integer)
            ' Stores the company code as the parent, and redisplays it if the form is open.
            SetOya_(Value)
        End Set
    End Property

    Protected Overrides Function GetOyaName_(ByVal iOya As Integer) As String
        ' The parent's name comes from M01 for the entered company code.
        Return CAsp.GetM01(iOya, 2)
    End Function

End Class
