Option Explicit On

''' <summary>
''' 運搬受託者マスタの登録画面（m03）
''' </summary>
Public Class frmMaster_M03

    Public Sub New()
        InitializeComponent()
        ' Master without a parent; the code column is t_code.
        SetMaster_("m03", CWebUtl.TB_M03, New dsAspData.m03DataTable, "t_code", "", "")
    End Sub

End Class
