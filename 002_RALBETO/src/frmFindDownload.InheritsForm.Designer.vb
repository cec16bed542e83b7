Partial Class frmFindDownload
    Inherits System.Windows.Forms.Form

End Class
