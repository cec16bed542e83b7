Option Explicit On

''' <summary>
''' 排出事業者マスタの登録画面（m01）
''' </summary>
Public Class frmMaster_M01

    Public Sub New()
        InitializeComponent()
        ' Master without a parent; the code column is h_code.
        SetMaster_("m01", CWebUtl.TB_M01, New dsAspData.m01DataTable, "h_code", "", "")
    End Sub

End Class
