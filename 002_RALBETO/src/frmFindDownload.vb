' Holds a balloon-tip setting and a search-parameter object per form instance, both created during
' construction.
Partial Public Class frmFindDownload
#Region "Constants - 定数定義"

#End Region '定数定義

#Region "Variables - 変数定義"
    'ツールチップの表示情報
    Private m_comboErrInfo As New GrapeCity.Win.Input.BalloonTipInfo

    '検索パラメータを受け渡すためのデータ
    Private m_tagPara As New CWebUtl.JwnetFindData

#End Region '変数定義

    ''' <summary>
    ''' Sets up the designer-built controls; the two field initializers have already run by now.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
