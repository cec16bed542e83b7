''' <summary>
''' The start: SanpaiWEB.exe KIND [SCREEN]. KIND is the run mode that the forms hand to Cls_WebData
''' (1 = 運用, 8 = 試験, 9 = デモ); SCREEN names the root form to open (default Realtime).
''' </summary>
Module Program

    <STAThread()> _
    Public Sub Main(ByVal args() As String)
        Dim iKbn As Integer
        Dim frm As Form = Nothing

        Application.EnableVisualStyles()
        If args.Length >= 1 AndAlso Integer.TryParse(args(0), iKbn) = True Then
            frm = NewScreen_(If(args.Length >= 2, args(1), "Realtime"), iKbn)
        End If
        If frm Is Nothing Then
            MessageBox.Show("起動引数が不正です。", "SanpaiWEB", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Environment.ExitCode = 1
            Return
        End If
        Application.Run(frm)
    End Sub

    ''' <summary>
    ''' The root form named by SCREEN, with its run mode set before Load as its callers do.
    ''' </summary>
    Private Function NewScreen_(ByVal sScreen As String, ByVal iKbn As Integer) As Form
        Select Case sScreen.ToLower()
            Case "realtime" : Return New frmRealtime With {.SetWebKbn = iKbn, .SetUserID = My.Settings.UserID}
            Case "webdownload" : Return New frmWebDownload With {.SetWebKbn = iKbn, .SetUserID = My.Settings.UserID}
            Case "webdownloadex" : Return New frmWebDownloadEx With {.SetWebKbn = iKbn, .SetUserID = My.Settings.UserID}
            Case "weblist" : Return New frmWebList With {.SetWebKbn = iKbn, .SetUserID = My.Settings.UserID}
            Case "webremove" : Return New frmWebRemove With {.SetWebKbn = iKbn, .SetUserID = My.Settings.UserID}
            Case "webnotice" : Return New frmWebNotice With {.SetWebKbn = iKbn, .SetUserID = My.Settings.UserID}
            Case "himoup" : Return New frmHimoUp With {.SetWebKbn = iKbn, .SetUserID = My.Settings.UserID}
            Case "webdatadel" : Return New frmWebDataDel With {.SetWebKbn = iKbn, .SetUserID = My.Settings.UserID}
            Case "allupload" : Return New frmAllUpload With {.SetWebKbn = iKbn, .SetUserID = My.Settings.UserID}
            Case "webupload" : Return New frmWebUpload With {.SetWebKbn = iKbn, .SetUserID = My.Settings.UserID}
            Case "webinfo" : Return New frmWebInfo With {.SetWebKbn = iKbn, .SetUserID = My.Settings.UserID}
            Case "websetting" : Return New frmWebSetting With {.SetUserID = My.Settings.UserID}
        End Select
        Return Nothing
    End Function
End Module
