Imports System.Drawing.Printing
Imports System.IO

''' <summary>
''' 帳票のＰＤＦ出力（PostScript に印刷し、Ghostscript の ps2pdf でＰＤＦに変換する）
''' </summary>
Public Class CPdfPrint

    ' ＰＤＦの保存先
    Private Const PDF_DIR As String = "C:\Soft\RALBETO\Dat\Pdf"
    ' ps2pdf の待ち時間（ミリ秒）
    Private Const PDF_WAIT As Integer = 120000

    ''' <summary>
    ''' ps2pdf（Ghostscript）が使えるか
    ''' </summary>
    Public Function IsPs2Pdf() As Boolean
        ' Each call scans PATH again through GetPs2Pdf_; nothing is cached.
        Return GetPs2Pdf_() <> ""
    End Function

    ''' <summary>
    ''' 帳票をＰＤＦにして保存し、開く
    ''' </summary>
    ''' <returns>作成したＰＤＦのパス。作成できなかったときは ""</returns>
    ''' <remarks>
    ''' The document is printed in full to a PostScript file (PrintToFile), with a plain print
    ''' controller so no progress dialog shows. Its own print settings are put back afterwards, so
    ''' the preview and the printer keep working as before.
    ''' </remarks>
    Public Function PrintToPdf(ByVal oDoc As PrintDocument) As String
        Dim sExe As String = GetPs2Pdf_()
        If sExe = "" Then Return ""

        ' The .ps and .pdf files share one random base name in the temp folder, so the Finally
        ' block below can find and delete both.
        Dim sTmp As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim sPs As String = sTmp & ".ps"
        Dim sTmpPdf As String = sTmp & ".pdf"
        Dim sPdf As String = ""

        ' These four settings are captured before being overwritten, and the inner Finally puts
        ' them back even if Print throws.
        Dim oCtl As PrintController = oDoc.PrintController
        Dim bToFile As Boolean = oDoc.PrinterSettings.PrintToFile
        Dim sFile As String = oDoc.PrinterSettings.PrintFileName
        Dim oRange As PrintRange = oDoc.PrinterSettings.PrintRange

        Try
            'PostScript に印刷
            Try
                oDoc.PrinterSettings.PrintToFile = True
                oDoc.PrinterSettings.PrintFileName = sPs
                oDoc.PrinterSettings.PrintRange = PrintRange.AllPages
                oDoc.PrintController = New StandardPrintController
                oDoc.Print()
            Finally
                oDoc.PrintController = oCtl
                oDoc.PrinterSettings.PrintToFile = bToFile
                ' An empty original file name is not written back. In that case PrintFileName
                ' keeps the temporary .ps path.
                If Not String.IsNullOrEmpty(sFile) Then oDoc.PrinterSettings.PrintFileName = sFile
                oDoc.PrinterSettings.PrintRange = oRange
            End Try
            ' If printing produced no file, the method returns "". The outer Finally still runs
            ' its cleanup.
            If Not File.Exists(sPs) Then Return ""

            'ＰＤＦに変換
            Dim psi As New ProcessStartInfo(sExe, """" & sPs & """ """ & sTmpPdf & """")
            ' UseShellExecute must be False for CreateNoWindow to apply. Both paths are quoted so
            ' folders with spaces pass as single arguments.
            psi.UseShellExecute = False
            psi.CreateNoWindow = True
            Using p As Process = Process.Start(psi)
                ' The wait is PDF_WAIT = 120000 ms, which is two minutes. On timeout the process
                ' is killed and "" is returned.
                If Not p.WaitForExit(PDF_WAIT) Then
                    p.Kill()
                    Return ""
                End If
                ' A non-zero exit code or a missing output file counts as failure.
                If p.ExitCode <> 0 OrElse Not File.Exists(sTmpPdf) Then Return ""
            End Using

            '保存先にコピー
            Directory.CreateDirectory(PDF_DIR)
            ' The name is the cleaned document name plus a 14-digit yyyyMMddHHmmss stamp. For
            ' example, "A/B" becomes "A_B_" followed by the stamp. Two saves of one document
            ' within the same second get the same name, and Copy then overwrites.
            sPdf = Path.Combine(PDF_DIR, MakeName_(oDoc.DocumentName) & "_" & Now.ToString("yyyyMMddHHmmss") & ".pdf")
            File.Copy(sTmpPdf, sPdf, True)
        Finally
            ' This runs on every exit from the Try, including the early Returns, so no temp file
            ' outlives the call.
            If File.Exists(sPs) Then File.Delete(sPs)
            If File.Exists(sTmpPdf) Then File.Delete(sTmpPdf)
        End Try

        '既定のアプリで開く（開けなくてもＰＤＦは残る）
        Try
            ' Starting the full PDF path hands it to the default program. Any failure is
            ' swallowed, and the saved path is still returned.
            Process.Start(Path.GetFullPath(sPdf))
        Catch ex As Exception
        End Try

        Return sPdf
    End Function

    ''' <summary>
    ''' PATH から ps2pdf を探す
    ''' </summary>
    Private Function GetPs2Pdf_() As String
        Dim sPath As String = Environment.GetEnvironmentVariable("PATH")
        If sPath Is Nothing Then Return ""

        ' PATH entries are tried in order and the first hit wins. Within one folder the names are
        ' checked as "ps2pdf", then ".bat", then ".cmd". Empty entries, such as those produced by
        ' ";;", are skipped.
        For Each sDir As String In sPath.Split(Path.PathSeparator)
            If sDir = "" Then Continue For
            For Each sName As String In {"ps2pdf", "ps2pdf.bat", "ps2pdf.cmd"}
                Dim s As String = Path.Combine(sDir, sName)
                If File.Exists(s) Then Return s
            Next
        Next
        Return ""
    End Function

    ''' <summary>
    ''' 帳票名からファイル名に使えない文字を除く
    ''' </summary>
    Private Function MakeName_(ByVal sName As String) As String
        ' A null or empty name becomes "document". Each invalid file-name character is then
        ' replaced by "_".
        If String.IsNullOrEmpty(sName) Then sName = "document"
        For Each c As Char In Path.GetInvalidFileNameChars()
            sName = sName.Replace(c, "_"c)
        Next
        Return sName
    End Function

End Class
