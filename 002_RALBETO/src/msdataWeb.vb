''' <summary>
''' マニフェスト（msdata）のＷＥＢ更新用定数
''' </summary>
Public Class msdataWeb

    ''' <summary>
    ''' Edi_UpDate / Edi_ReUpdate に渡すテーブル番号（CWebUtl.TB_MSDATA と同じ値）
    ''' </summary>
    Public Enum Detail
        sanpai_asp = 24
    End Enum

End Class
