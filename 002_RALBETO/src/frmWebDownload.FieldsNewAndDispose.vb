' Holds the web download form's state as fields with fixed start values, and supplies its
' constructor and disposal. Nothing here changes the fields, so other partial parts of the form
' first see these start values.
Option Explicit On
Imports GrapeCity.Win.Input

Partial Public Class frmWebDownload
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。

#Region "フィールド"
    ''' <summary>モニタ管理用メニューリスト</summary>
    Dim m_dicMani As New Dictionary(Of Integer, String)
    ''' <summary>ComboEditコントロールエラー制御</summary>
    Dim m_comboErrInfo As New BalloonTipInfo()
    ''' <summary>EditAreaコントロールエラー制御</summary>
    Dim m_editInfo As New BalloonTipInfo()

    '管理画面共通変数
    Private m_iWeb As Integer = 0
    ''' <summary>
    ''' Counters start at zero and flags at False, except m_bIndex, m_bUp and m_bMemory, which start
    ''' True.
    ''' </summary>
    Private m_iDgv As Integer = 0
    Private m_iAsp As Integer = 0
    Private m_iDaikan As Integer = 0
    Private m_iInterval As Integer = 0
    Private m_bOpen As Boolean = False
    Private m_bIndex As Boolean = True
    Private m_bAllCol1 As Boolean = False
    Private m_bAllCol2 As Boolean = False
    Private m_bPartCol As Boolean = False
    Private m_bUp As Boolean = True
    Private m_bF10_Processed As Boolean = False

    'DataTable変数定義

    Private m_sEdi As String = ""
    Private m_bEnv As Boolean = False
    Private m_bLevel As Boolean = False

    '万一、初期設定タブ起動時のみ
    Private m_bRetry As Boolean = False
    '機能制限用
    Private m_bFunc As Boolean = False

    '選処理用
    Private m_bCmbH As Boolean = False
    Private m_bCmbT As Boolean = False
    Private m_bCmbS As Boolean = False
    '调查用
    Private m_tagPara As CWebUtl.JwnetFindData = New CWebUtl.JwnetFindData()
    Private m_bMatch As Boolean = False
    Private m_bMemory As Boolean = True

    '有価情報用
    Private m_bYuka As Boolean = False
    Private m_dcYuka As Decimal = 0

    '返戻・再配達用
    Private m_bMsg As Boolean = False         'LabelメッセージON・OFFフラグ

#End Region

    ''' <summary>
    ''' InitializeComponent builds the designer controls, so it runs before the form is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are disposed only on an explicit dispose (disposing True) and only if
            ' they exist.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes sure the base Form still disposes even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
