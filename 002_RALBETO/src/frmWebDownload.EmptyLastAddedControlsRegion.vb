Option Strict Off
Option Explicit On

Imports System.Transactions
Imports GrapeCity.Win.Input
Imports RALBETO.KingCommon

Imports RALBETO.KingCommon.clsCommon
Imports RALBETO.Utils.clsUtils
Partial Public Class frmWebDownload
    Inherits System.Windows.Forms.Form

#Region "デザイナ？で最後に追加されたコントロール"
    'R19

    'R04

#End Region
End Class
