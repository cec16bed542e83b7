''' <summary>
''' マスタのアップロード区分
''' </summary>
Public Class ClsMasterKey

    ''' <summary>
    ''' アップロードするテーブルの番号（Cls_WebData.Edi_UpDate の iTb、CWebUtl.TB_xxx と同じ値）
    ''' </summary>
    Public Enum EndKey
        M01 = 1             '排出事業者
        M02 = 2             '排出事業場
        M03 = 3             '運搬受託者
        M03no = 4           '運搬許可番号
        M04 = 6             '積替保管場所
        M05 = 7             '処分受託者
        M06 = 8             '処分場
        M06no = 9           '処分許可番号
        M10 = 11            'マニフェスト廃棄物種類
        M101 = 12           '産業廃棄物種類
        M102 = 13           '産業廃棄物名称
        M11 = 14            '荷姿
        M12 = 15            '単位
        M13 = 16            '処理区分
        M131 = 17           '処理方法
        M14 = 18            '地区
        M17 = 19            '有害物質
        M19 = 20            '形状
        M_CAR = 21          '車両
        M_CARKIND = 22      '車種
        M_PERSON = 23       '運搬担当者
        MSDATA = 24         'マニフェスト
        CN_KAISYA = 26      '会社
        BSECTION = 27       '部門
        BTANTO = 28         '社員
        EDI_INFO = 29       'お知らせ
        COMPDATA = 32       'ひも付け
        M01TANTO = 34       '排出担当者
        M05TANTO = 35       '処分担当者
    End Enum

    ''' <summary>
    ''' 更新区分（Cls_WebData.Edi_UpDate の iUp）
    ''' </summary>
    Public Enum DataKBN
        ADDMOD = 1          '登録・更新
    End Enum

End Class
