' Stand-in for GrapeCity InputMan (a commercial control library that can't be had here):
' BalloonTip shows a BalloonTipInfo (caption, text, icon) in a balloon ToolTip beside a control.
Imports System.ComponentModel

Namespace GrapeCity.Win.Input

    Public Class BalloonTipInfo
        Public Property Caption As String = ""
        Public Property Text As String = ""
        Public Property Icon As IconType = IconType.None
        ''' <summary>When True the balloon goes away by itself after AutoCloseDelay milliseconds.</summary>
        Public Property AutoClose As Boolean = True
        Public Property AutoCloseDelay As Integer = 5000
    End Class

    Public Class BalloonTip
        Inherits Component

        Private ReadOnly m_tip As New ToolTip With {.IsBalloon = True}
        Private m_control As Control

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub Show(control As Control, info As BalloonTipInfo)
            Hide()
            If control Is Nothing OrElse info Is Nothing Then Return
            m_control = control
            m_tip.ToolTipTitle = If(info.Caption, "")
            Select Case info.Icon
                Case IconType.Information : m_tip.ToolTipIcon = ToolTipIcon.Info
                Case IconType.Warning, IconType.Exclamation, IconType.ImageWarning : m_tip.ToolTipIcon = ToolTipIcon.Warning
                Case Else : m_tip.ToolTipIcon = ToolTipIcon.None
            End Select
            Dim at As New Point(control.Width \ 2, control.Height)
            If info.AutoClose Then
                m_tip.Show(If(info.Text, ""), control, at, info.AutoCloseDelay)
            Else
                m_tip.Show(If(info.Text, ""), control, at)
            End If
        End Sub

        Public Sub Hide()
            If m_control IsNot Nothing AndAlso Not m_control.IsDisposed Then m_tip.Hide(m_control)
            m_control = Nothing
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then m_tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
