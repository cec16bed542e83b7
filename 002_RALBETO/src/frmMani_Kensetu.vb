Option Explicit On

''' <summary>
''' マニフェスト入力画面（建設混合用、m_kbn = 3）
''' </summary>
Public Class frmMani_Kensetu

End Class
