Imports System.Reflection

''' <summary>
''' DataGridView の列幅の保存と復帰
''' </summary>
''' <remarks>
''' Each grid has one entry "column:width,column:width,..." under "form.grid" in the section "Dgv"
''' of &lt;AssemblyName&gt;.Dgv, in the folder CFormPos keeps the positions in. Only the widths are
''' kept; the column order always comes back as designed.
''' </remarks>
Public Class CDgv

    ''' <summary>
    ''' 列幅の保存
    ''' </summary>
    Public Sub SaveCell(ByVal vF As Form, ByVal oDgv As DataGridView)
        Dim sb As New System.Text.StringBuilder

        For Each c As DataGridViewColumn In oDgv.Columns
            If sb.Length > 0 Then sb.Append(",")
            sb.Append(c.Name & ":" & c.Width.ToString)
        Next
        GetFile_().Write(GetKey_(vF, oDgv), sb.ToString)
    End Sub

    ''' <summary>
    ''' 保存した列幅へ復帰（保存のない列はそのまま）
    ''' </summary>
    Public Sub SizeCell(ByVal vF As Form, ByVal oDgv As DataGridView)
        Dim sor As String = GetFile_().Read(GetKey_(vF, oDgv))
        Dim iWidth As Integer

        If sor = "" Then Exit Sub

        For Each s As String In sor.Split(","c)
            Dim iPos As Integer = s.LastIndexOf(":"c)
            If iPos <= 0 Then Continue For
            Dim sName As String = s.Substring(0, iPos)
            If oDgv.Columns.Contains(sName) AndAlso Integer.TryParse(s.Substring(iPos + 1), iWidth) Then
                If iWidth >= oDgv.Columns(sName).MinimumWidth Then oDgv.Columns(sName).Width = iWidth
            End If
        Next
    End Sub

    Private Function GetFile_() As CLocalFile
        Dim oFile As New CLocalFile("Dgv", Assembly.GetExecutingAssembly().GetName().Name + ".Dgv")
        oFile.DirEx = New CFormPos().GetDir()
        Return oFile
    End Function

    Private Function GetKey_(ByVal vF As Form, ByVal oDgv As DataGridView) As String
        Return vF.Name & "." & oDgv.Name
    End Function

End Class
