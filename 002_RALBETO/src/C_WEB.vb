''' <summary>
''' ＷＥＢ更新用の定数
''' </summary>
Public Class C_WEB

    ''' <summary>
    ''' Edi_UpDate に渡すテーブル番号（CWebUtl.TB_xxx と同じ値）
    ''' </summary>
    Public Enum Web_UpDate
        WF = 24             'マニフェスト（msdata）
        JWCODE = 32         'ひも付け（COMP_DATA）
        JWTBL = 33          '送信予約（sy_yoyaku）
    End Enum

End Class
