Namespace dsAspComboTableAdapters

    ''' <summary>
    ''' The combo lists start with a blank item (code 0), which the screens read as "nothing chosen"
    ''' (SelectedIndex 0 in frmFindDownload and frmWebDownload), as SetComboKing's lists do.
    ''' </summary>
    Friend Module ComboList
        Friend Sub AddBlank(ByVal dataTable As Global.System.Data.DataTable)
            Dim r As Global.System.Data.DataRow = dataTable.NewRow()
            For Each c As Global.System.Data.DataColumn In dataTable.Columns
                r(c) = If(c.DataType Is GetType(String), CObj(""), CObj(0))
            Next
            dataTable.Rows.InsertAt(r, 0)
        End Sub
    End Module
End Namespace
