''' <summary>
''' 共通定数（画面間で受け渡す区分）
''' </summary>
''' <remarks>
''' A module, so its enum is reached both as CmCast.SelectKanaTypeNum and as SelectKanaTypeNum.
''' </remarks>
Public Module CmCast

    ''' <summary>
    ''' カナ検索（frmSelectKana）の検索対象
    ''' </summary>
    ''' <remarks>
    ''' The TYPA members (frmFindDownload) come last: TYPACodeName and everything after it return
    ''' the company code in CodeName and, for places, the place code in CodePlace.
    ''' </remarks>
    Public Enum SelectKanaTypeNum As Integer
        Haisyutu = 1        ' 排出事業者（M01）
        JyutaiCol           ' 排出事業場（M02、CodeName の排出事業者で絞込み）
        CompCode            ' 処分受託者（M05）
        SJcode              ' 処分事業場（M06、CodeName の処分受託者で絞込み）
        Tcode               ' 運搬受託者（M03）
        TJcode              ' 積替保管場所（M04、CodeName の運搬受託者で絞込み）
        SScodeR04           ' 処分受託者（M05）
        Sansho              ' 処分事業場（M06、CodeName の処分受託者で絞込み）
        ChakubaKbn          ' 着場区分
        NioroshiKbn         ' 荷卸区分
        ShukaSaki           ' 出荷先
        tktTorokuImp        ' 代理送信業者（M01）
        Kamoku              ' 排出事業者（M01）
        Jigyo               ' 運搬受託者（M03）
        Shisho              ' 処分受託者（M05）
        TYPACodeName = 101  ' 種類,収集業者
        TYPAClient          ' 搬出者（M01）
        TYPAClientPlace     ' 搬出場所（M02）
        TYPACarry           ' 搬入者（M03）
        TYPASCarry          ' 処理(予定)業者（M05）
        TYPASCarryPlace     ' 処理(予定)事業場（M06）
    End Enum

End Module
