Option Explicit On

''' <summary>
''' 処分事業場マスタの登録画面（m06）
''' </summary>
Public Class frmMaster_M06

    Public Sub New()
        InitializeComponent()
        ' Places are numbered per company: s_code is the parent column, and its name is looked up
        ' in M05.
        SetMaster_("m06", CWebUtl.TB_M06, New dsAspData.m06DataTable, "j_code", "s_code", "処分受託者")
    End Sub

    ''' <summary>
    ''' 処分受託者コード
    ''' </summary>
    Public WriteOnly Property Oya_code() As Integer
        Set(ByVal Value As Integer)
            ' Stores the disposer code as the parent, and redisplays it if the form is open.
            SetOya_(Value)
        End Set
    End Property

    Protected Overrides Function GetOyaName_(ByVal iOya As Integer) As String
        ' The parent's name comes from M05 for the entered disposer code.
        Return CAsp.GetM05(iOya, 2)
    End Function

End Class
