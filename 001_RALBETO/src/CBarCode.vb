Option Strict Off
Option Explicit On

Imports System.Drawing
Imports ZXing
Imports ZXing.Common

''' <summary>
''' バーコード（ＮＷ－７）のビットマップ作成
''' </summary>
''' <remarks>
''' The symbology comes from ZXing.Net (CODABAR = NW-7, start and stop "A" added). Width is the
''' width of the narrowest bar in pixels, Height the height of the whole bitmap.
''' </remarks>
Public Class CBarCode

#Region "定数"
    Private Const N_MARGIN As Integer = 20      '左右の余白の合計（細バー本数、片側10）
#End Region

#Region "変数"
    Protected m_oBmp As Bitmap = Nothing
    Private m_iWidth As Integer = 1
    Private m_iHeight As Integer = 1
    Private m_bViewStr As Boolean = True
    Private m_sText As String = ""
#End Region

#Region " コンストラクタ "
    ''' <param name="iW">細バーの幅（ピクセル）</param>
    ''' <param name="iH">高さ（ピクセル）</param>
    Public Sub New(ByVal iW As Integer, ByVal iH As Integer)
        Width = iW
        Height = iH
    End Sub
#End Region

#Region " プロパティ "
    ''' <summary>細バーの幅（ピクセル）</summary>
    Public Property Width() As Integer
        Get
            Return m_iWidth
        End Get
        Set(ByVal value As Integer)
            m_iWidth = Math.Max(value, 1)
        End Set
    End Property

    ''' <summary>高さ（ピクセル、文字を含む）</summary>
    Public Property Height() As Integer
        Get
            Return m_iHeight
        End Get
        Set(ByVal value As Integer)
            m_iHeight = Math.Max(value, 1)
        End Set
    End Property

    ''' <summary>バーの下に文字を表示する</summary>
    Public Property ViewStr() As Boolean
        Get
            Return m_bViewStr
        End Get
        Set(ByVal value As Boolean)
            m_bViewStr = value
        End Set
    End Property

    ''' <summary>バーコードにする文字列（数字と - $ : / . +）</summary>
    Public Property Text() As String
        Get
            Return m_sText
        End Get
        Set(ByVal value As String)
            m_sText = If(value, "")
        End Set
    End Property
#End Region

#Region " メソッド "
    ''' <summary>
    ''' Text のバーコードを m_oBmp に作成（Text が空の場合は Nothing）
    ''' </summary>
    Public Sub MakeBmp()
        If m_oBmp IsNot Nothing Then
            m_oBmp.Dispose()
            m_oBmp = Nothing
        End If
        If m_sText = "" Then Exit Sub

        Dim oWriter As New BarcodeWriter()
        oWriter.Format = BarcodeFormat.CODABAR
        oWriter.Options = New EncodingOptions With {.Margin = N_MARGIN, .Height = m_iHeight, .PureBarcode = Not m_bViewStr}

        ' The symbol's width in narrow bars is measured first, so that every bar is drawn an
        ' exact multiple of Width pixels wide.
        Dim oMatrix As BitMatrix = oWriter.Encode(m_sText)
        oWriter.Options.Width = oMatrix.Width * m_iWidth

        m_oBmp = oWriter.Write(m_sText)
    End Sub
#End Region

End Class
