Option Explicit On

''' <summary>
''' マニフェスト入力画面（直行用、m_kbn = 1）
''' </summary>
Public Class frmMani_Tyokou

End Class
