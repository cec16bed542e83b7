Imports Microsoft.VisualBasic
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Windows.Forms

''' <summary>
''' BarCodeオブジェクトを実際に使用してBitMapを生成すると処理が遅くなるため使用不可です
''' メソッドの参考としてご使用下さい
''' </summary>
Public Class CBarCodeEx
    Inherits CBarCode

#Region "定数"
    Private Const N_WIDTH As Integer = 4    '4pt(ポイント)
    Private Const N_HEIGHT As Integer = 40  'BARの縦幅
#End Region

#Region " コンストラクタ "
    Public Sub New()

        ' Defaults to bar width 4 and height 40.
        MyBase.New(N_WIDTH, N_HEIGHT)

    End Sub
    Public Sub New(ByVal iW As Integer, ByVal iH As Integer)

        MyBase.New(iW, iH)

    End Sub
#End Region

#Region " メソッド "
    ''' <summary>
    ''' The bitmap MakeBmp made (Nothing before), for a clipboard that holds no images (Mono's).
    ''' </summary>
    Public ReadOnly Property Image() As Bitmap
        Get
            Return m_oBmp
        End Get
    End Property


    Public Sub CopyToClipboard()

        ' Does nothing when no bitmap has been made. Clipboard.SetImage needs an STA thread.
        If m_oBmp IsNot Nothing Then
            Clipboard.SetImage(m_oBmp)
        End If

    End Sub

#End Region

End Class
