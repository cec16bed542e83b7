Option Strict Off

''' <summary>
''' Excel操作Class（ブックを開き、シートへの書込み・印刷を行う）
''' </summary>
''' <remarks>
''' Excel is driven late-bound through COM (CreateObject), so the program needs no Excel reference.
''' Where Excel is not installed, New fails with the COM error.
''' </remarks>
Public Class CExcelEx
    Implements IDisposable

    Private m_oApp As Object = Nothing
    Private m_oBook As Object = Nothing

    Public Sub New(ByVal sFile As String)
        m_oApp = CreateObject("Excel.Application")
        m_oApp.DisplayAlerts = False
        m_oBook = m_oApp.Workbooks.Open(sFile)
    End Sub

    ''' <summary>
    ''' シートの内容を全てクリアする
    ''' </summary>
    Public Sub ClearExcelSheet(ByVal sSheet As String)
        m_oBook.Worksheets(sSheet).Cells.ClearContents()
    End Sub

    ''' <summary>
    ''' 配列をシートの A1 から書き込む
    ''' </summary>
    Public Sub SetDataSheet(ByVal sSheet As String, ByVal sData(,) As String)
        Dim oSheet As Object = m_oBook.Worksheets(sSheet)
        oSheet.Range(oSheet.Cells(1, 1), oSheet.Cells(sData.GetLength(0), sData.GetLength(1))).Value = sData
    End Sub

    ''' <summary>
    ''' シートを既定のプリンタに印刷する
    ''' </summary>
    Public Sub PrintOut(ByVal sSheet As String)
        m_oBook.Worksheets(sSheet).PrintOut()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If m_oBook IsNot Nothing Then
            m_oBook.Close(False)
            Runtime.InteropServices.Marshal.ReleaseComObject(m_oBook)
            m_oBook = Nothing
        End If
        If m_oApp IsNot Nothing Then
            m_oApp.Quit()
            Runtime.InteropServices.Marshal.ReleaseComObject(m_oApp)
            m_oApp = Nothing
        End If
    End Sub

End Class
