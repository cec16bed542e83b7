''' <summary>
''' Stand-in for Ichiro.Exe, the host program of the suite that starts SanpaiWEB. It does nothing:
''' SanpaiWEB only needs it beside SanpaiWEB.Exe and reads its file version.
''' </summary>
Module Ichiro
    Sub Main()
    End Sub
End Module
