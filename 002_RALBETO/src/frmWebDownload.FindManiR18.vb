' Holds two kinds of code for the web download form. The first is four handlers that respond to a
' combo change in the R18, R19, R04 and R13 grids. Each one moves the grid's current cell to the
' named column, copies the combo selection into the cells, and then passes the cell values to that
' grid's edit routine. The second is FindManiR18_, which decides whether one R18 row passes the
' search conditions held in m_tagPara and m_sEdi. For that test it reads the leg rows in m_dtR19
' and queries master tables through table adapters.
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.Input.Data
Imports GrapeCity.Win.Input.Services

Partial Public Class frmWebDownload
    Inherits System.Windows.Forms.Form

#Region "共有定数宣言"
#End Region

#Region "モジュール変数宣言"
#End Region

#Region "DataGridView初期化処理"

#Region "EditR18Ex_ comboDataSourceChangeR18Ex_"
    '--------------------------------------------------------------------------------
    '   機能：EditR18Exサブ
    '   引数：
    '   戻値：
    '   備考：
    '--------------------------------------------------------------------------------
    Private Sub ComboDataSourceChangeR18Ex_(ByVal oDgv As DataGridView, ByVal oCmb As Combo, ByVal oRow As DataGridViewRow, ByVal oCell As DataGridViewCell, ByVal oCol As DataGridViewCell, ByVal sCell As String, ByVal sCol As String, ByVal iKey As Integer)
        ' Unlike the other three handlers, this one calls dgvManiR18CellEnter_ instead of
        ' DataGridViewCellEnter_. It passes the index of the column named sCell and the index of
        ' the current row, so it throws if sCell is not a column name or if the grid has no
        ' current row.
        dgvManiR18CellEnter_(Me.dgvManiR18, Me.dgvManiR18.Columns.Item(sCell).Index, Me.dgvManiR18.CurrentRow.Index)
        ComboSelectedIndexChangedEx_(oCmb, oCell, oCol)
        ' oCell.Value and oCol.Value are read only after ComboSelectedIndexChangedEx_ has run, so
        ' EditR18Ex_ gets whatever that call left in the cells. Replace strips every "R18" from
        ' each name, so a column named "R18Hcode" reaches EditR18Ex_ as "Hcode".
        EditR18Ex_(iKey, sCell.Replace("R18", ""), sCol.Replace("R18", ""), oCell.Value, oCol.Value, oRow, oCmb)
    End Sub
#End Region

#Region "EditR19Ex_ comboDataSourceChangeR19Ex_"
    '--------------------------------------------------------------------------------
    '   機能：EditR19Exサブ
    '   引数：
    '   戻値：
    '   備考：
    '--------------------------------------------------------------------------------
    Private Sub ComboDataSourceChangeR19Ex_(ByVal oDgv As DataGridView, ByVal oCmb As Combo, ByVal oRow As DataGridViewRow, ByVal oCell As DataGridViewCell, ByVal oCol As DataGridViewCell, ByVal sCell As String, ByVal sCol As String, ByVal iKey As Integer)
        ' Same sequence as the R18 handler, but it uses the shared DataGridViewCellEnter_ on
        ' dgvManiR19. As before, sCell must name an existing column and the grid needs a current
        ' row.
        DataGridViewCellEnter_(Me.dgvManiR19, Me.dgvManiR19.Columns.Item(sCell).Index, Me.dgvManiR19.CurrentRow.Index)
        ComboSelectedIndexChangedEx_(oCmb, oCell, oCol)
        EditR19Ex_(iKey, sCell.Replace("R19", ""), sCol.Replace("R19", ""), oCell.Value, oCol.Value, oRow, oCmb)
    End Sub
#End Region

#Region "EditR04Ex_ comboDataSourceChangeR04Ex_"
    '--------------------------------------------------------------------------------
    '   機能：EditR04Exサブ
    '   引数：
    '   戻値：
    '   備考：
    '--------------------------------------------------------------------------------
    Private Sub ComboDataSourceChangeR04Ex_(ByVal oDgv As DataGridView, ByVal oCmb As Combo, ByVal oRow As DataGridViewRow, ByVal oCell As DataGridViewCell, ByVal oCol As DataGridViewCell, ByVal sCell As String, ByVal sCol As String, ByVal iKey As Integer)
        ' Same sequence for dgvManiR04: enter the cell, copy the combo selection, then call
        ' EditR04Ex_ with the names stripped of "R04".
        DataGridViewCellEnter_(Me.dgvManiR04, Me.dgvManiR04.Columns.Item(sCell).Index, Me.dgvManiR04.CurrentRow.Index)
        ComboSelectedIndexChangedEx_(oCmb, oCell, oCol)
        EditR04Ex_(iKey, sCell.Replace("R04", ""), sCol.Replace("R04", ""), oCell.Value, oCol.Value, oRow, oCmb)
    End Sub
#End Region

#Region "EditR13Ex_ comboDataSourceChangeR13Ex_"
    '--------------------------------------------------------------------------------
    '   機能：EditR13Exサブ
    '   引数：
    '   戻値：
    '   備考：
    '--------------------------------------------------------------------------------
    Private Sub ComboDataSourceChangeR13Ex_(ByVal oDgv As DataGridView, ByVal oCmb As Combo, ByVal oRow As DataGridViewRow, ByVal oCell As DataGridViewCell, ByVal oCol As DataGridViewCell, ByVal sCell As String, ByVal sCol As String, ByVal iKey As Integer)
        ' Same sequence for dgvManiR13: enter the cell, copy the combo selection, then call
        ' EditR13Ex_ with the names stripped of "R13".
        DataGridViewCellEnter_(Me.dgvManiR13, Me.dgvManiR13.Columns.Item(sCell).Index, Me.dgvManiR13.CurrentRow.Index)
        ComboSelectedIndexChangedEx_(oCmb, oCell, oCol)
        EditR13Ex_(iKey, sCell.Replace("R13", ""), sCol.Replace("R13", ""), oCell.Value, oCol.Value, oRow, oCmb)
    End Sub
#End Region

#End Region

#Region "絞込みチェック_ FindManiR18_"
    ''' <summary>
    ''' Returns True when the R18 row dr meets every active condition and returns False as soon as
    ''' one fails. An empty string or a zero in m_tagPara switches that condition off. Every call
    ''' may run several master-table queries, because nothing fetched here is kept between rows.
    ''' </summary>
    Private Function FindManiR18_(ByVal dr As dsSanpaiWEB.dtR18Row) As Boolean
        Dim ret As Boolean = True
        Try
            Dim drr As DataRow() = Nothing
            Dim dr19row As dsSanpaiWEB.dtR19Row = Nothing

            ' Mode 0 applies no extra test. Any mode outside 0 to 7 drops to Case Else and rejects
            ' every row.
            Select Case m_tagPara.iManiKind
                Case 0
                Case 1 '代行受信（EDIの画面で条件設定は未処理とする事）
                    ' Mode 1 keeps rows whose GetM01 lookup for item 24 is False, and mode 2 keeps
                    ' only rows where it is True.
                    If CAsp.GetM01(dr.db_Hcode, 24) = True Then
                        Return False
                    End If
                Case 2 '自社受信
                    If CAsp.GetM01(dr.db_Hcode, 24) = False Then
                        Return False
                    End If
                Case 3 '代行データあり
                    ' Mode 3 keeps only rows with ErrKbn 0 or below, and mode 4 rejects only rows
                    ' with ErrKbn exactly 0.
                    If dr.ErrKbn > 0 Then
                        Return False
                    End If
                Case 4 '代行データなし
                    If dr.ErrKbn = 0 Then
                        Return False
                    End If
                Case 5 'EDIで絞込み
                    ' Keeps the row only when the EDI value looked up for the row's dr.db_Hcode
                    ' equals the form-level m_sEdi.
                    If m_sEdi <> CAsp.GetM01(dr.db_Hcode, CWebUtl.ASP_M01_EDI) Then
                        Return False
                    End If
                Case 6 '確定日が当日まで
                    ' If the confirmed date from GetMsdata is empty, the row is kept. Otherwise
                    ' the row is kept only when that date is strictly earlier than today, so a
                    ' date equal to today is rejected. The test compares zero-padded yyyy/MM/dd
                    ' strings, which sort in the same order as the dates. A value that CDate
                    ' cannot parse throws and ends up in the Catch.
                    Dim kdate As String = CAsp.GetMsdata(dr.Mno, 15)
                    If kdate.Length > 0 Then
                        If CDate(kdate).ToString("yyyy/MM/dd") < Now.ToString("yyyy/MM/dd") Then
                        Else
                            Return False
                        End If
                    End If
                Case 7 '再送不要以外
                    ' Keeps only rows whose item 25 converts to 2. A non-numeric value makes CInt
                    ' throw, which sends the row to the Catch.
                    If CInt(CAsp.GetM01(dr.db_Hcode, 25)) = 2 Then
                    Else
                        Return False
                    End If
                Case Else
                    Return False
            End Select
            '登録日 -----------------
            If m_tagPara.sMDate_S <> "" Then
                ' Each range test compares with < or >, so both bounds are inclusive. The row
                ' value and the bound must use the same text format for the comparison to order
                ' correctly.
                If dr.Mdate < m_tagPara.sMDate_S Then
                    Return False
                End If
            End If
            If m_tagPara.sMDate_E <> "" Then
                If dr.Mdate > m_tagPara.sMDate_E Then
                    Return False
                End If
            End If
            '伝票番号（マニ番）-----------------
            If m_tagPara.dcMNo_S <> 0 Then
                ' For the slip number, 0 means no bound. A row whose Mno equals a bound still
                ' passes.
                If dr.Mno < m_tagPara.dcMNo_S Then
                    Return False
                End If
            End If
            If m_tagPara.dcMNo_E <> 0 Then
                If dr.Mno > m_tagPara.dcMNo_E Then
                    Return False
                End If
            End If
            '出庫日 -----------------
            If m_tagPara.sSDate_S <> "" Then
                If dr.Sdate < m_tagPara.sSDate_S Then
                    Return False
                End If
            End If
            If m_tagPara.sSDate_E <> "" Then
                If dr.Sdate > m_tagPara.sSDate_E Then
                    Return False
                End If
            End If
            '出荷日 -----------------
            If m_tagPara.sSSDate_S <> "" Then
                If dr.SSdate < m_tagPara.sSSDate_S Then
                    Return False
                End If
            End If
            If m_tagPara.sSSDate_E <> "" Then
                If dr.SSdate > m_tagPara.sSSDate_E Then
                    Return False
                End If
            End If
            '戻日 -----------------
            If m_tagPara.sLastDay_S <> "" Then
                If dr.LastDay < m_tagPara.sLastDay_S Then
                    Return False
                End If
            End If
            If m_tagPara.sLastDay_E <> "" Then
                If dr.LastDay > m_tagPara.sLastDay_E Then
                    Return False
                End If
            End If
            '発地 -----------------
            If m_tagPara.iHCode <> 0 Then
                Dim sCd As String = ""
                Using tm As New RALBETO.dsAspDataTableAdapters.m01TableAdapter
                    Dim dt As dsAspData.m01DataTable = tm.GetDataByKey(m_tagPara.iHCode)
                    If dt.Rows.Count > 0 Then
                        sCd = CStr(dt.Rows(0)("EDI_NO"))
                    Else
                        Return False
                    End If
                End Using
                If dr.Hedino <> sCd Then
                    Return False
                End If
            End If
            '発地名（部分一致） -----------------
            If m_tagPara.sHJName <> "" Then
                ' Partial match on the shipper name. String.IndexOf(String) is case-sensitive and
                ' uses the current culture.
                If dr.Jname.IndexOf(m_tagPara.sHJName) < 0 Then
                    Return False
                End If
            End If
            Dim i As Integer
            '輸送（１～５） -----------------
            For i = 1 To 5
                Dim iTCode As Integer
                Dim sTDate_S As String
                Dim sTDate_E As String
                Select Case i
                    Case 1
                        iTCode = m_tagPara.iT1Code
                        sTDate_S = m_tagPara.sT1Date_S
                        sTDate_E = m_tagPara.sT1Date_E
                    Case 2
                        iTCode = m_tagPara.iT2Code
                        sTDate_S = m_tagPara.sT2Date_S
                        sTDate_E = m_tagPara.sT2Date_E
                    Case 3
                        iTCode = m_tagPara.iT3Code
                        sTDate_S = m_tagPara.sT3Date_S
                        sTDate_E = m_tagPara.sT3Date_E
                    Case 4
                        iTCode = m_tagPara.iT4Code
                        sTDate_S = m_tagPara.sT4Date_S
                        sTDate_E = m_tagPara.sT4Date_E
                    Case 5
                        iTCode = m_tagPara.iT5Code
                        sTDate_S = m_tagPara.sT5Date_S
                        sTDate_E = m_tagPara.sT5Date_E
                    Case Else
                        iTCode = 0
                        sTDate_S = ""
                        sTDate_E = ""
                End Select
                ' Finds the R19 leg row for this slip number and leg number. dr19row is not
                ' cleared between passes, but every test below that reads it first returns False
                ' when drr is empty, so an earlier leg's row is never used for this one.
                drr = Me.m_dtR19.Select("web_Mno = " & dr.Mno.ToString & " AND Kukan = " & CStr(i))
                If drr.Length >= 1 Then
                    dr19row = CType(drr(0), dsSanpaiWEB.dtR19Row)
                End If
                '輸送(マスタ）-----------------
                If iTCode <> 0 Then
                    If drr.Length = 0 Then
                        Return False
                    End If
                    Dim sCd As String = ""
                    Using tm As New RALBETO.dsAspDataTableAdapters.m03TableAdapter
                        Dim dt As dsAspData.m03DataTable = tm.GetDataByKey(iTCode)
                        If dt.Rows.Count > 0 Then
                            sCd = CStr(dt.Rows(0)("EDI_NO"))
                        Else
                            Return False
                        End If
                    End Using
                    If dr19row.Tedino <> sCd Then
                        Return False
                    End If
                End If
                '輸送(日付固定）-----------------
                If sTDate_S <> "" Then
                    If drr.Length = 0 Then
                        Return False
                    End If
                    If dr19row.Tdate < sTDate_S Then
                        Return False
                    End If
                End If
                If sTDate_E <> "" Then
                    If drr.Length = 0 Then
                        Return False
                    End If
                    If dr19row.Tdate > sTDate_E Then
                        Return False
                    End If
                End If
            Next
            '処理形態 -----------------
            If m_tagPara.iSCode <> 0 Then
                Dim bRes As Boolean = False
                Dim sEdi As String = ""
                Using tm As New RALBETO.dsAspDataTableAdapters.m06TableAdapter
                    Dim dt As dsAspData.m06DataTable = tm.GetDataByJData(m_tagPara.iSCode)
                    If dt.Rows.Count > 0 Then
                        For j As Integer = 0 To dt.Rows.Count - 1
                            Dim dr06 As dsAspData.m06Row = dt.Item(j)
                            If dr06.IsEDI_NONull = False AndAlso CStr(dr06("EDI_NO")) <> "" Then
                                sEdi = CStr(dr06("EDI_NO"))
                                If m_tagPara.iSJCode = 0 Then
                                    '地区コード無し
                                    If dr.SJedino = sEdi Then
                                        bRes = True
                                    End If
                                Else
                                    '地区コード有り
                                    If CInt(dr06("j_code")) = m_tagPara.iSJCode Then
                                        If dr.SJedino = sEdi Then
                                            bRes = True
                                        End If
                                    End If
                                End If
                            End If
                        Next
                    Else
                        Return False
                    End If
                End Using
                If bRes = False Then
                    Return False
                End If
            End If
            '便種 -----------------
            If m_tagPara.iKind <> 0 Then
                Dim bRes As Boolean = False
                Dim sEdi As String = ""
                Using tm As New RALBETO.dsAspDataTableAdapters.m102TableAdapter
                    Dim dt As dsAspData.m102DataTable = tm.GetDataByKind(m_tagPara.iKind)
                    If dt.Rows.Count > 0 Then
                        For j As Integer = 0 To dt.Rows.Count - 1
                            Dim dr102 As dsAspData.m102Row = dt.Item(j)
                            If dr102.IsEDI_NAMENull = False AndAlso CStr(dr102("EDI_NAME")) <> "" Then
                                sEdi = CStr(dr102("EDI_NAME"))
                                If m_tagPara.iName = 0 Then
                                    '名称コード無し
                                    If (dr.Lkind.ToString("00") & dr.Mkind & dr.Skind) = sEdi Then
                                        bRes = True
                                    End If
                                Else
                                    '名称コード有り
                                    If CInt(dr102("name_code")) = m_tagPara.iName Then
                                        If (dr.Lkind.ToString("00") & dr.Mkind & dr.Skind) = sEdi Then
                                            bRes = True
                                        End If
                                    End If
                                End If
                            End If
                        Next
                    Else
                        Return False
                    End If
                End Using
                If bRes = False Then
                    Return False
                End If
            End If
            '発局 -----------------
            If m_tagPara.iCoCode <> 0 Then
                Dim bRes As Boolean = False
                Dim sEdi As String = ""
                Using tm As New RALBETO.dsAspDataTableAdapters.m131TableAdapter
                    Dim dt As dsAspData.m131DataTable = tm.GetDataByCo(m_tagPara.iCoCode)
                    If dt.Rows.Count > 0 Then
                        For j As Integer = 0 To dt.Rows.Count - 1
                            Dim dr131 As dsAspData.m131Row = dt.Item(j)
                            If dr131.IsEDI_SHNull = False AndAlso CStr(dr131("EDI_SH")) <> "" Then
                                sEdi = CStr(dr131("EDI_SH"))
                                If m_tagPara.iShCode = 0 Then
                                    '種類コード無し
                                    If dr.ShCode.ToString("000") = sEdi Then
                                        bRes = True
                                    End If
                                Else
                                    '種類コード有り
                                    If CInt(dr131("sh_code")) = m_tagPara.iShCode Then
                                        If dr.ShCode.ToString("000") = sEdi Then
                                            bRes = True
                                        End If
                                    End If
                                End If
                            End If
                        Next
                    Else
                        Return False
                    End If
                End Using
                If bRes = False Then
                    Return False
                End If
            End If

        Catch ex As Exception
            ' Any exception in the checks shows a message box and sets ret to True, so the row is
            ' counted as a match. When many rows fail in the same way, one box appears for each
            ' row.
            MessageBox.Show(ex.Message, "絞込みエラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ret = True
        End Try
        ' ret is changed only in the Catch, so a row that gets through every check without an
        ' early return comes back True.
        Return ret
    End Function
#End Region

End Class
