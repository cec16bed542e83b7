Option Explicit On

''' <summary>
''' マニフェスト入力画面（積替保管用、m_kbn = 2）
''' </summary>
Public Class frmMani_Tumikae

End Class
