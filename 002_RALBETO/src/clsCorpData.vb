''' <summary>
''' ＷＥＢデータから業者マスタ登録画面に渡す会社情報
''' </summary>
Public Class clsCorpData

    Public Property Name As String = ""     '名称
    Public Property Y_no As String = ""     '郵便番号
    Public Property Adr1 As String = ""     '住所１
    Public Property Adr2 As String = ""     '住所２
    Public Property Tel As String = ""      '電話番号
    Public Property Fax As String = ""      'ＦＡＸ番号

End Class
