Option Explicit On

''' <summary>
''' 処分受託者マスタの登録画面（m05）
''' </summary>
Public Class frmMaster_M05

    Public Sub New()
        InitializeComponent()
        ' Master without a parent; the code column is s_code.
        SetMaster_("m05", CWebUtl.TB_M05, New dsAspData.m05DataTable, "s_code", "", "")
    End Sub

End Class
