''' <summary>
''' 印刷の寸法計算
''' </summary>
Public Module CPrintUtl

    ''' <summary>
    ''' 文字列を指定幅で描いたときの行数
    ''' </summary>
    ''' <param name="g">描画先</param>
    ''' <param name="oFont">フォント</param>
    ''' <param name="iWidth">幅（描画先の単位）</param>
    ''' <param name="sText">文字列</param>
    ''' <returns>折り返した行数（空文字は0）</returns>
    Public Function MeasureStrings(ByVal g As Graphics, ByVal oFont As Font, ByVal iWidth As Integer, ByVal sText As String) As Integer
        Dim iChars As Integer = 0
        Dim iLines As Integer = 0

        ' Empty text returns 0 without measuring.
        If String.IsNullOrEmpty(sText) Then Return 0

        Using sf As New StringFormat(StringFormat.GenericDefault)
            ' The height is Single.MaxValue, so nothing is cut off vertically. linesFilled then
            ' counts every wrapped line at iWidth, and iChars is not used.
            g.MeasureString(sText, oFont, New SizeF(iWidth, Single.MaxValue), sf, iChars, iLines)
        End Using
        Return iLines
    End Function

    ''' <summary>
    ''' センチメートルをピクセルに換算する
    ''' </summary>
    ''' <param name="dCm">長さ（cm）</param>
    ''' <param name="iKbn">1: 画面の解像度　2: 印刷の単位（1/100インチ）</param>
    Public Function CentiToPixel(ByVal dCm As Double, ByVal iKbn As Integer) As Integer
        ' The value 100 matches print units of 1/100 inch. It applies to every iKbn other than 1.
        Dim dDpi As Double = 100

        If iKbn = 1 Then
            ' A Graphics object for the screen, obtained with a zero handle, supplies the
            ' display's vertical DPI.
            Using g As Graphics = Graphics.FromHwnd(IntPtr.Zero)
                dDpi = g.DpiY
            End Using
        End If
        ' For example, 5 cm with iKbn 2 gives 5 / 2.54 × 100 = 196.85, which rounds to 197. At 96
        ' DPI, 2.54 cm gives 96.
        Return CInt(Math.Round(dCm / 2.54 * dDpi))
    End Function

End Module
