' Fills the detail grids for one record number from in-memory data tables, opens the matching
' entry form for a stored record, and applies combo-box edits back to rows of m_dtR18, m_dtR02 and
' m_dtR19. The SetMani methods share one pattern: reject a Nothing or zero number, clear the grid,
' Select the rows whose web_Mno matches, and append one grid row per data row. Each grid row also
' gets its AutoNum in a key cell, so later edits can Find the data row again. The Edit methods
' find the data row by key, write a name and a code into two named columns, and color the edited
' cell and its combo. They then rebuild the row header color through an Update method. ErrKbn and
' WarnKbn are bit sets: the 1 bit of ErrKbn belongs to UpdateDtR18_'s own required-field check,
' while the CurrentDtR18 methods set or clear the bits their caller passes in.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System.IO.Path
Imports Microsoft.VisualBasic.FileIO
Imports System.Data.SqlClient

Imports GrapeCity.Win.Input

Partial Public Class frmWebDownload
    Inherits System.Windows.Forms.Form

#Region " 本日データ管理（R13 - Mデータ）"
    ' 本日データ管理（R13 - Mデータ）
    Private Sub SetManiR13_(ByVal oMno As Object)
        ' Nothing or zero means no record is chosen, and the grid is left as it was, not cleared;
        ' CDec throws if oMno is not convertible to a number.
        If oMno Is Nothing OrElse CDec(oMno) = 0 Then
            Exit Sub
        End If
        ' Cleared before refilling so rows from the previously shown record do not remain.
        Call dgvManiR13.Rows.Clear()

        Dim owRow As DataGridViewRow = Nothing
        Dim orRows() As DataRow = Nothing
        Dim orRow18 As dsSanpaiWEB.dtR13Row = Nothing
        ' The filter is built as text, so a number 123 gives "web_Mno = 123" and every dtR13 row
        ' with that number is returned.
        orRows = m_dtR13.Select("web_Mno = " & oMno.ToString)
        For ix As Integer = 0 To orRows.GetLength(0) - 1
            ' An empty grid row is appended and then read back as the last row so its cells can be
            ' filled by column name.
            Call dgvManiR13.Rows.Add()
            owRow = dgvManiR13.Rows(dgvManiR13.Rows.Count - 1)
            orRow18 = DirectCast(orRows(ix), dsSanpaiWEB.dtR13Row)
            owRow.Cells("LayoutNoR13").Value = orRow18.LayoutNo     '帳票番号
            owRow.Cells("KinouNoR13").Value = orRow18.KinouNo      '機能番号
            owRow.Cells("SSnameR13").Value = orRow18.SSname                  '集荷場所
            owRow.Cells("SSynoR13").Value = orRow18.SSyno                  '集荷郵便番号
            owRow.Cells("SSadr1R13").Value = orRow18.SSadr1                 '集荷住所１
            owRow.Cells("SSadr2R13").Value = orRow18.SSadr2                 '集荷住所２
            owRow.Cells("SSadr3R13").Value = orRow18.SSadr3                 '集荷住所３
            owRow.Cells("SSadr4R13").Value = orRow18.SSadr4                 '集荷住所４
            owRow.Cells("SStelR13").Value = orRow18.SStel                  '集荷場所電話番号
            owRow.Cells("SSdateR13").Value = orRow18.SSdate                 'データ集荷日
            owRow.Cells("ErrCntR13").Value = orRow18.ErrCnt                 'Err数
            owRow.Cells("web_KeyNumR13").Value = orRow18.web_KeyNum             'web_KeyNum
            owRow.Cells("web_MnoR13").Value = orRow18.web_Mno              'web_Mno
            'DB検索結果
            If orRow18.ErrFlg = True Then
                ' A zero lookup code is taken as no database match, and only those lookup cells
                ' are painted red, and only when the row's ErrFlg is set; cells with a nonzero
                ' code keep their default style.
                If orRow18.db_SScode = 0 Then
                    owRow.Cells("db_SScodeR13").Style.BackColor = Color.Red
                    owRow.Cells("db_SScodeR13").Style.SelectionBackColor = Color.Red
                End If
                If orRow18.db_SSjcode = 0 Then
                    owRow.Cells("db_SSjcodeR13").Style.BackColor = Color.Red
                    owRow.Cells("db_SSjcodeR13").Style.SelectionBackColor = Color.Red
                End If
            End If
            owRow.Cells("db_SScodeR13").Value = orRow18.db_SScode
            owRow.Cells("db_SSnameR13").Value = orRow18.db_SSname
            owRow.Cells("db_SSjcodeR13").Value = orRow18.db_SSjcode
            owRow.Cells("db_SSjnameR13").Value = orRow18.db_SSjname
            ' AutoNum is stored in the key column so a grid row can be traced back to its dtR13
            ' row.
            owRow.Cells(WEBDOWN_KEY_R13).Value = orRow18.AutoNum           'dtR13.AutoNum

            owRow.Cells("db_useSs_snoteR13").Value = orRow18.db_useSs_snote
            owRow.Cells("db_ss_snoteR13").Value = orRow18.db_ss_snote
            '　エラー行 Or 警告行　アラート（背景色変更)
            If orRow18.ErrFlg = True Then
                owRow.HeaderCell.Style.SelectionBackColor = Color.Red
                owRow.HeaderCell.Style.BackColor = Color.Red
            Else
                ' Color.Empty restores the default header color, so only rows with ErrFlg show
                ' red.
                owRow.HeaderCell.Style.SelectionBackColor = Color.Empty
                owRow.HeaderCell.Style.BackColor = Color.Empty
            End If

        Next

    End Sub
#End Region

#Region " 本日データ管理（R05 - 連結送り状管理表データ）"
    ''' <summary>
    ''' Same fill pattern as the R13 grid, but without per-cell marking: only the row header turns
    ''' red when ErrFlg is set, and AutoNum goes into the dt_AutoNumR05 column.
    ''' </summary>
    Private Sub SetManiR05_(ByVal oMno As Object)
        If oMno Is Nothing OrElse CDec(oMno) = 0 Then
            Exit Sub
        End If
        Call dgvManiR05.Rows.Clear()

        Dim owRow As DataGridViewRow = Nothing
        Dim orRows() As DataRow = Nothing
        Dim orRow18 As dsSanpaiWEB.dtR05Row = Nothing
        orRows = m_dtR05.Select("web_Mno = " & oMno.ToString)
        ' GetLength(0) is the number of matched rows; with no match the loop body never runs and
        ' the grid stays empty after the clear.
        For ix As Integer = 0 To orRows.GetLength(0) - 1
            Call dgvManiR05.Rows.Add()
            owRow = dgvManiR05.Rows(dgvManiR05.Rows.Count - 1)
            orRow18 = DirectCast(orRows(ix), dsSanpaiWEB.dtR05Row)
            owRow.Cells("LayoutNoR05").Value = orRow18.LayoutNo     '帳票番号
            owRow.Cells("KinouNoR05").Value = orRow18.KinouNo      '機能番号
            owRow.Cells("RenNoR05").Value = orRow18.RenNo              '連番
            owRow.Cells("RenNumR05").Value = orRow18.RenNum            '連結送り状枚数

            owRow.Cells("ErrCntR05").Value = orRow18.ErrCnt                 'Err数
            owRow.Cells("web_KeyNumR05").Value = orRow18.web_KeyNum             'web_KeyNum
            owRow.Cells("web_MnoR05").Value = orRow18.web_Mno              'web_Mno

            owRow.Cells("dt_AutoNumR05").Value = orRow18.AutoNum           'dtR05.AutoNum

            '　エラー行 Or 警告行　アラート（背景色変更)
            If orRow18.ErrFlg = True Then
                owRow.HeaderCell.Style.SelectionBackColor = Color.Red
                owRow.HeaderCell.Style.BackColor = Color.Red
            Else
                owRow.HeaderCell.Style.SelectionBackColor = Color.Empty
                owRow.HeaderCell.Style.BackColor = Color.Empty
            End If

        Next

    End Sub
#End Region

#Region " 本日データ管理（R06 - 備考欄データ）"
    ''' <summary>
    ''' Same fill pattern for dtR06, copying the BikouNo and Bikou values plus the error count and
    ''' keys; the header is red only for rows with ErrFlg set.
    ''' </summary>
    Private Sub SetManiR06_(ByVal oMno As Object)
        If oMno Is Nothing OrElse CDec(oMno) = 0 Then
            Exit Sub
        End If
        Call dgvManiR06.Rows.Clear()

        Dim owRow As DataGridViewRow = Nothing
        Dim orRows() As DataRow = Nothing
        Dim orRow18 As dsSanpaiWEB.dtR06Row = Nothing
        orRows = m_dtR06.Select("web_Mno = " & oMno.ToString)
        For ix As Integer = 0 To orRows.GetLength(0) - 1
            Call dgvManiR06.Rows.Add()
            owRow = dgvManiR06.Rows(dgvManiR06.Rows.Count - 1)
            orRow18 = DirectCast(orRows(ix), dsSanpaiWEB.dtR06Row)
            owRow.Cells("LayoutNoR06").Value = orRow18.LayoutNo     '帳票番号
            owRow.Cells("KinouNoR06").Value = orRow18.KinouNo      '機能番号

            owRow.Cells("BikouNoR06").Value = orRow18.BikouNo              '備考番号
            owRow.Cells("BikouR06").Value = orRow18.Bikou            '備考

            owRow.Cells("ErrCntR06").Value = orRow18.ErrCnt                 'Err数
            owRow.Cells("web_KeyNumR06").Value = orRow18.web_KeyNum             'web_KeyNum
            owRow.Cells("web_MnoR06").Value = orRow18.web_Mno              'web_Mno

            owRow.Cells("dt_AutoNumR06").Value = orRow18.AutoNum           'dtR06.AutoNum

            '　エラー行 Or 警告行　アラート（背景色変更)
            If orRow18.ErrFlg = True Then
                owRow.HeaderCell.Style.SelectionBackColor = Color.Red
                owRow.HeaderCell.Style.BackColor = Color.Red
            Else
                owRow.HeaderCell.Style.SelectionBackColor = Color.Empty
                owRow.HeaderCell.Style.BackColor = Color.Empty
            End If

        Next

    End Sub
#End Region

#Region " 本日データ管理（R08 - 複数伝票データ）"
    ''' <summary>
    ''' Same fill pattern for dtR08, with the wider set of columns copied one to one; no cell-level
    ''' coloring, only the header follows ErrFlg.
    ''' </summary>
    Private Sub SetManiR08_(ByVal oMno As Object)
        If oMno Is Nothing OrElse CDec(oMno) = 0 Then
            Exit Sub
        End If
        Call dgvManiR08.Rows.Clear()

        Dim owRow As DataGridViewRow = Nothing
        Dim orRows() As DataRow = Nothing
        Dim orRow18 As dsSanpaiWEB.dtR08Row = Nothing
        orRows = m_dtR08.Select("web_Mno = " & oMno.ToString)
        For ix As Integer = 0 To orRows.GetLength(0) - 1
            Call dgvManiR08.Rows.Add()
            owRow = dgvManiR08.Rows(dgvManiR08.Rows.Count - 1)
            orRow18 = DirectCast(orRows(ix), dsSanpaiWEB.dtR08Row)
            owRow.Cells("LayoutNoR08").Value = orRow18.LayoutNo     '帳票番号
            owRow.Cells("KinouNoR08").Value = orRow18.KinouNo      '機能番号
            owRow.Cells("DenshiKbnR08").Value = orRow18.DenshiKbn           '伝票区分
            owRow.Cells("Mno1R08").Value = orRow18.Mno1                   '登録№ １
            owRow.Cells("Mno2R08").Value = orRow18.Mno2                   '登録№ ２
            owRow.Cells("RenNumR08").Value = orRow18.RenNum                '連結送り状枚数
            owRow.Cells("MdateR08").Value = orRow18.Mdate                 'データ登録日
            owRow.Cells("SdateR08").Value = orRow18.Sdate                 '集荷日
            owRow.Cells("HnameR08").Value = orRow18.Hname                  '発社名＋支店名
            owRow.Cells("JnameR08").Value = orRow18.Jname                  'ＪＢ部課名
            owRow.Cells("KindNameR08").Value = orRow18.KindName            '品名
            owRow.Cells("QuantR08").Value = orRow18.Quant                 '数量
            owRow.Cells("UnCodeR08").Value = orRow18.UnCode                '単位CD

            owRow.Cells("ErrCntR08").Value = orRow18.ErrCnt                 'Err数
            owRow.Cells("web_KeyNumR08").Value = orRow18.web_KeyNum             'web_KeyNum
            owRow.Cells("web_MnoR08").Value = orRow18.web_Mno              'web_Mno

            owRow.Cells("dt_AutoNumR08").Value = orRow18.AutoNum           'dtR08.AutoNum

            '　エラー行 Or 警告行　アラート（背景色変更)
            If orRow18.ErrFlg = True Then
                owRow.HeaderCell.Style.SelectionBackColor = Color.Red
                owRow.HeaderCell.Style.BackColor = Color.Red
            Else
                owRow.HeaderCell.Style.SelectionBackColor = Color.Empty
                owRow.HeaderCell.Style.BackColor = Color.Empty
            End If

        Next

    End Sub
#End Region

#Region " 本日データ管理（R32 - 荷物ラジアルデータ）"
    ' 本日データ管理（R32 - 荷物ラジアルデータ）
    Private Sub SetManiR32_(ByVal oMno As Object)
        ' Same filter-and-fill pattern for dtR32, but no header coloring is done here, so ErrFlg
        ' has no visible effect in this grid.
        If oMno Is Nothing OrElse CDec(oMno) = 0 Then
            Exit Sub
        End If
        Call dgvManiR32.Rows.Clear()

        Dim orRows() As DataRow = Nothing
        Dim orRow32 As dsSanpaiWEB.dtR32Row = Nothing
        orRows = m_dtR32.Select("web_Mno = " & oMno.ToString)
        For ix As Integer = 0 To orRows.GetLength(0) - 1
            Call dgvManiR32.Rows.Add()
            Dim owRow As DataGridViewRow = dgvManiR32.Rows(dgvManiR32.Rows.Count - 1)
            orRow32 = DirectCast(orRows(ix), dsSanpaiWEB.dtR32Row)
            owRow.Cells("LayoutNoR32").Value = orRow32.LayoutNo     '帳票番号
            owRow.Cells("KinouNoR32").Value = orRow32.KinouNo      '機能番号
            owRow.Cells("RadialCodeR32").Value = orRow32.RadialCode         '項目コード
            owRow.Cells("RadialNameR32").Value = orRow32.RadialName             '項目名称
            owRow.Cells("RadialKbn1R32").Value = orRow32.RadialKbn1         '項目区分１    
            owRow.Cells("RadialKbn2R32").Value = orRow32.RadialKbn2       '項目区分２    
            owRow.Cells("RadialValueR32").Value = orRow32.RadialValue         '項目値    
            owRow.Cells("RadialUnCodeR32").Value = orRow32.RadialUnCode         '単位コード    
            owRow.Cells("RadialUnNameR32").Value = orRow32.RadialUnName             '単位名称    
            owRow.Cells("MemoR32").Value = orRow32.Memo             'メモ    
            owRow.Cells("ErrCntR32").Value = orRow32.ErrCnt                 'Err数
            owRow.Cells("web_KeyNumR32").Value = orRow32.web_KeyNum             'web_KeyNum
            owRow.Cells("web_MnoR32").Value = orRow32.web_Mno              'web_Mno

            ' AutoNum goes into dt_AutoNumR32, the column that links each grid row back to its
            ' dtR32 row.
            owRow.Cells("dt_AutoNumR32").Value = orRow32.AutoNum           'dtR32.AutoNum
        Next

    End Sub
#End Region

#Region " エラーデータ管理（E01)"
    ' エラーデータ管理（E01)
    Private Sub SetManiE01_()
        ' Fills only once: if the grid already has any rows it returns, so repeated calls do not
        ' add duplicates; the grid must be cleared first to refresh it.
        If dgvManiE01.Rows.Count > 0 Then
            Exit Sub
        End If
        Dim orRow As dsSanpaiWEB.dtE01Row = Nothing

        ' No filter is applied here, so every row of m_dtE01 is listed in table order, regardless
        ' of the record shown in the other grids.
        For Each orRow In m_dtE01
            Call dgvManiE01.Rows.Add()
            Dim owRow As DataGridViewRow = dgvManiE01.Rows(dgvManiE01.Rows.Count - 1)
            owRow.Cells("LayoutNoE01").Value = orRow.LayoutNo     '帳票番号
            owRow.Cells("KinouNoE01").Value = orRow.KinouNo      '機能番号
            owRow.Cells("ErrCodeE01").Value = orRow.ErrCode      'エラーコード
            owRow.Cells("KeyNumE01").Value = orRow.KeyNum      'キー連番
            owRow.Cells("MnoE01").Value = orRow.Mno      '個人№
            owRow.Cells("dt_AutoNumE01").Value = orRow.AutoNum           'AutoNum
        Next

    End Sub

#End Region

#Region " 通常モード(マニ新規)"
    ' 通常モード(マニ新規)
    Private Sub DoOpenMani_(ByVal dcMno As Decimal, ByVal iKey As Integer)
        ' Finds a stored record first by number, then by key, and opens one of three entry forms
        ' according to the record's m_kbn.
        Dim oDt As dsAspData.msdataDataTable = Nothing

        ' Passed to each form as ReadOnlyX; it is never changed here, so forms opened this way are
        ' always editable.
        Dim wReadOnly As Boolean = False

        ' カーソルを砂時計にする()
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        ' The adapter is disposed at the end of the Using block, but the filled table stays usable
        ' afterward.
        Using oda As New dsAspDataTableAdapters.msdataTableAdapter
            oDt = oda.GetDataByMno(dcMno)
            ' Falls back to the key only when the number finds nothing and a positive key was
            ' given; for example, if no row has dcMno and iKey is 57, GetDataByKey(57) is tried.
            If oDt.Count = 0 AndAlso iKey > 0 Then
                oDt = oda.GetDataByKey(iKey)
            End If
        End Using

        ' With no row found, the jump skips form opening but still restores the cursor and
        ' disposes the table.
        If oDt.Count = 0 Then
            GoTo EndOf_Open
        End If
        Dim orRow As dsAspData.msdataRow = oDt(0)
        ' The key is replaced by the found row's key_num, so the form always gets the key of the
        ' row actually found, even when the lookup was by number.
        iKey = orRow.key_num
        ' 通常モード(マニ新規)操作
        Select orRow.m_kbn
            ' m_kbn 1, 2 and 3 select the Tyokou, Tumikae and Kensetu forms; any other value opens
            ' nothing.
            Case 1
                ' 直行モード(マニ新規)操作
                If m_frmTyoku Is Nothing OrElse m_frmTyoku.IsDisposed = True Then
                    ' One instance of each form is kept in a field and reused; a new one is
                    ' created only when none exists or the last one was disposed, for example
                    ' after the user closed it.
                    m_frmTyoku = New frmMani_Tyokou
                End If
                With m_frmTyoku
                    .SetUserID = My.Settings.UserID
                    .SetKey_num = iKey
                    .SetWebKidou = m_cWeb.AspKbn
                    .ReadOnlyX = wReadOnly
                    ' Show is non-modal, so this method returns at once; Select then brings an
                    ' already open form to the front.
                    .Show()
                    .Select()
                End With
            Case 2
                ' 積替モード(マニ新規)操作
                If m_frmTumi Is Nothing OrElse m_frmTumi.IsDisposed = True Then
                    m_frmTumi = New frmMani_Tumikae
                End If
                With m_frmTumi
                    .SetUserID = My.Settings.UserID
                    .SetKey_num = iKey
                    .SetWebKidou = m_cWeb.AspKbn
                    .ReadOnlyX = wReadOnly
                    .Show()
                    .Select()
                End With
            Case 3
                ' 建設モード(マニ新規)操作
                If m_frmKen Is Nothing OrElse m_frmKen.IsDisposed = True Then
                    m_frmKen = New frmMani_Kensetu
                End If
                With m_frmKen
                    .SetUserID = My.Settings.UserID
                    .SetKey_num = iKey
                    .SetWebKidou = m_cWeb.AspKbn
                    .ReadOnlyX = wReadOnly
                    .Show()
                    .Select()
                End With
            Case Else
                '処理無し
        End Select

' Both the no-data jump and the normal path end here, so the wait cursor is always reset on these
' paths.
EndOf_Open:
        ' カーソルを元に戻す
        Me.Cursor = System.Windows.Forms.Cursors.Default

        If Not oDt Is Nothing Then oDt.Dispose()
    End Sub
#End Region

#Region " <<<<<==== データ展開修正(R18 - 明細データ) ====>>>>> "
    ''' <summary>
    ''' Applies a combo choice to one dtR18 row: oVal1 is stored unchanged in column sCol1 and oVal2
    ''' as a number in sCol2. The grid cell named sCol1 plus "R18" is then colored by whether the
    ''' value exists in the master list.
    ''' </summary>
    Private Sub EditR18_(ByVal iKey As Integer, ByVal sCol1 As String, ByVal sCol2 As String,
                         ByVal oVal1 As Object, ByVal oVal2 As Object, ByVal oRow As DataGridViewRow,
                         ByVal oCmb As Combo)
        Dim dr As dsSanpaiWEB.dtR18Row = Nothing
        Dim sCol As String = sCol1 & "R18"      '0:skip

        ' Rows.Find looks up by the table's primary key, so iKey must be the AutoNum of an
        ' existing dtR18 row.
        dr = DirectCast(m_dtR18.Rows.Find(iKey), dsSanpaiWEB.dtR18Row)
        dr(sCol1) = oVal1
        ' Val reads the leading number of the text, so "12" gives 12, and empty or non-numeric
        ' text gives 0, which is then treated as no code.
        dr(sCol2) = Val(oVal2.ToString)     'CateCode
        ' SelectedIndex -1 means the typed text matched no combo entry, so the cell is red
        ' regardless of the code.
        If oCmb.SelectedIndex = -1 Then
            'マスターにない値
            oRow.Cells(sCol).Style.BackColor = Color.Red
            oRow.Cells(sCol).Style.SelectionBackColor = Color.Red
        Else
            ' With a listed item but a zero code, index 0 is accepted (white) only for the combo
            ' named cmbname2, compared case-insensitively; for any other combo, index 0 with code
            ' 0 is red. A nonzero code is always white with a light blue selection.
            If CInt(dr(sCol2)) = 0 Then
                'マスターにない値
                If oCmb.Name.ToLower = "cmbname2" AndAlso oCmb.SelectedIndex = -1 Then
                    oRow.Cells(sCol).Style.BackColor = Color.Red
                    oRow.Cells(sCol).Style.SelectionBackColor = Color.Red
                ElseIf oCmb.Name.ToLower = "cmbname2" AndAlso oCmb.SelectedIndex = 0 Then
                    oRow.Cells(sCol).Style.BackColor = Color.White
                    oRow.Cells(sCol).Style.SelectionBackColor = Color.White
                ElseIf oCmb.SelectedIndex = 0 Then
                    oRow.Cells(sCol).Style.BackColor = Color.Red
                    oRow.Cells(sCol).Style.SelectionBackColor = Color.Red
                Else
                    oRow.Cells(sCol).Style.BackColor = Color.White
                    oRow.Cells(sCol).Style.SelectionBackColor = Color.LightBlue
                End If

            Else
                oRow.Cells(sCol).Style.BackColor = Color.White
                oRow.Cells(sCol).Style.SelectionBackColor = Color.LightBlue
            End If
        End If

        ' The combo copies the cell's new background; the cell is read from the grid's current
        ' row, so oRow is expected to be that current row.
        oCmb.BackColor = dgvManiR18(sCol, dgvManiR18.CurrentRow.Index).Style.BackColor
        ' Cell colors alone do not change the header; UpdateDtR18_ re-evaluates the whole row
        ' after the value is stored.
        Call UpdateDtR18_(dr, oRow)
    End Sub

    ''' <summary>
    ''' Mirror of EditR18_ with the roles swapped: sCol1 receives the numeric code from oVal1 and
    ''' sCol2 the text from oVal2. A zero code means a new name and a nonzero code means an existing
    ''' one.
    ''' </summary>
    Private Sub EditR18Ex_(ByVal iKey As Integer, ByVal sCol1 As String, ByVal sCol2 As String,
                         ByVal oVal1 As Object, ByVal oVal2 As Object, ByVal oRow As DataGridViewRow,
                         ByVal oCmb As Combo)
        Dim dr As dsSanpaiWEB.dtR18Row = Nothing
        Dim sCol As String = sCol1 & "R18"      '0:skip
        Dim sMsg As String = ""

        dr = DirectCast(m_dtR18.Rows.Find(iKey), dsSanpaiWEB.dtR18Row)
        ' Val gives 0 for empty or non-numeric text, which then takes the new-name path below.
        dr(sCol1) = Val(oVal1)
        dr(sCol2) = oVal2.ToString     'Cate
        If oCmb.SelectedIndex = -1 Then
            'マスターにない値
            oRow.Cells(sCol).Style.BackColor = Color.Red
            oRow.Cells(sCol).Style.SelectionBackColor = Color.Red
        Else
            ' A zero code is accepted at index 0 only for the combo named cmbname; for other
            ' combos, index 0 with a zero code is red. An existing code is always white.
            If CInt(dr(sCol1)) = 0 Then
                '新規名称
                If oCmb.Name.ToLower = "cmbname" AndAlso oCmb.SelectedIndex = -1 Then
                    oRow.Cells(sCol).Style.BackColor = Color.Red
                    oRow.Cells(sCol).Style.SelectionBackColor = Color.Red
                ElseIf oCmb.Name.ToLower = "cmbname" AndAlso oCmb.SelectedIndex = 0 Then
                    oRow.Cells(sCol).Style.BackColor = Color.White
                    oRow.Cells(sCol).Style.SelectionBackColor = Color.White
                ElseIf oCmb.SelectedIndex = 0 Then
                    oRow.Cells(sCol).Style.BackColor = Color.Red
                    oRow.Cells(sCol).Style.SelectionBackColor = Color.Red
                Else
                    oRow.Cells(sCol).Style.BackColor = Color.White
                    oRow.Cells(sCol).Style.SelectionBackColor = Color.White
                End If

            Else
                '既存名称
                oRow.Cells(sCol).Style.BackColor = Color.White
                oRow.Cells(sCol).Style.SelectionBackColor = Color.White
            End If
        End If
        '品名の処理判定追加
        If oRow.Cells(sCol).Style.BackColor = Color.White AndAlso
            m_bEnv = True AndAlso
            sCol1 = "db_KindCode" Then

            ' The extra kind check runs only when the cell was accepted (white), m_bEnv is True
            ' and the edited column is db_KindCode. IsMsdataKindAdd_ is given the row's Mno,
            ' web_KeyNum and db_KindCode and fills sMsg, which becomes the cell's tooltip when the
            ' check fails.
            If IsMsdataKindAdd_(dr.Mno, dr.web_KeyNum, dr.db_KindCode, sMsg) = False Then

                oRow.Cells(sCol).Style.BackColor = Color.Red
                oRow.Cells(sCol).Style.SelectionBackColor = Color.Red
                ' Sets the 1 bit of ManiErr, which UpdateDtR18_ counts as an error while m_bEnv is
                ' True.
                dr.ManiErr = dr.ManiErr Or 1
                oRow.Cells(sCol).ToolTipText = sMsg
            Else
                ' The mask Integer.MaxValue Xor 1 clears only the 1 bit of a non-negative value,
                ' for example ManiErr 5 becomes 4; the tooltip is also cleared.
                dr.ManiErr = dr.ManiErr And (Integer.MaxValue Xor 1)
                oRow.Cells(sCol).ToolTipText = ""

            End If

        End If

        ' As in EditR18_, the combo color is taken from the current row of dgvManiR18 before the
        ' row status is rebuilt.
        oCmb.BackColor = dgvManiR18(sCol, dgvManiR18.CurrentRow.Index).Style.BackColor
        Call UpdateDtR18_(dr, oRow)
    End Sub

    ''' <summary>
    ''' Decides whether a dtR18 row is in error and paints its header. Red means error, then gold
    ''' for other error bits, blue for the warning 1 bit, cyan for any other warning, and the
    ''' default color otherwise.
    ''' </summary>
    Private Sub UpdateDtR18_(ByVal dr As dsSanpaiWEB.dtR18Row, ByVal oRow As DataGridViewRow)
        Dim bFlg As Boolean = False

        ' Every listed lookup code must be nonzero and db_NameName must be non-empty; any single
        ' gap marks the row as an error.
        If dr.db_Hcode = 0 Then
            bFlg = True
        End If
        If dr.db_Jcode = 0 Then
            bFlg = True
        End If
        If dr.db_Scode = 0 Then
            bFlg = True
        End If
        If dr.db_SJcode = 0 Then
            bFlg = True
        End If
        If dr.db_ManiKbn = 0 Then
            bFlg = True
        End If
        If dr.db_KindCode = 0 Then
            bFlg = True
        End If
        If dr.db_NameName = "" Then
            bFlg = True
        End If
        If dr.db_UnCode = 0 Then
            bFlg = True
        End If
        If dr.db_FgCode = 0 Then
            bFlg = True
        End If
        If dr.db_CoCode = 0 Then
            bFlg = True
        End If
        If dr.db_ShCode = 0 Then
            bFlg = True
        End If
        ' db_sUnCode is only required when Suncode is positive; for example Suncode 0 with
        ' db_sUnCode 0 is not an error.
        If 0 < dr.Suncode AndAlso
                dr.db_sUnCode = 0 Then
            bFlg = True
        End If
        ' ManiErr counts only while m_bEnv is True, matching the condition under which EditR18Ex_
        ' sets it.
        If m_bEnv = True AndAlso
            0 < dr.ManiErr Then

            bFlg = True

        End If

        ' ErrFlg reflects only this field check, while ErrKbn may also hold bits set elsewhere
        ' through CurrentDtR18Err_.
        dr.ErrFlg = bFlg
        '　エラー行 Or 警告行　アラート（背景色変更)
        If bFlg = True Then
            ' The 1 bit of ErrKbn is owned by this check: it is set here on error and cleared
            ' below when the fields are complete.
            dr.ErrKbn = dr.ErrKbn Or 1
            oRow.HeaderCell.Style.SelectionBackColor = Color.Red
            oRow.HeaderCell.Style.BackColor = Color.Red
        Else
            ' Clearing the 1 bit leaves other error bits, so ErrKbn 3 with complete fields becomes
            ' 2 and the header turns gold.
            dr.ErrKbn = dr.ErrKbn And (Integer.MaxValue Xor 1)
            If 1 < dr.ErrKbn Then
                oRow.HeaderCell.Style.SelectionBackColor = Color.Gold
                oRow.HeaderCell.Style.BackColor = Color.Gold
            Else
                ' Warnings are shown only when no error bit remains: the WarnKbn 1 bit gives blue,
                ' any other warning bit gives cyan.
                If (dr.WarnKbn And 1) <> 0 Then
                    oRow.HeaderCell.Style.SelectionBackColor = Color.Blue
                    oRow.HeaderCell.Style.BackColor = Color.Blue
                Else
                    If 0 < dr.WarnKbn Then
                        oRow.HeaderCell.Style.SelectionBackColor = Color.Cyan
                        oRow.HeaderCell.Style.BackColor = Color.Cyan
                    Else
                        oRow.HeaderCell.Style.SelectionBackColor = Color.Empty
                        oRow.HeaderCell.Style.BackColor = Color.Empty
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears the bits in iKbn from both ErrKbn and WarnKbn of the dtR18 row behind the current
    ''' grid row, then repaints it; with no current row nothing happens.
    ''' </summary>
    Private Sub CurrentDtR18_(ByVal iKbn As Integer)
        If dgvManiR18.CurrentRow Is Nothing Then
            Exit Sub
        End If

        Dim oRow As DataGridViewRow = dgvManiR18.Rows(dgvManiR18.CurrentRow.Index)
        Dim oKey As Integer = 0
        Dim oDr As dsSanpaiWEB.dtR18Row = Nothing

        ' The key cell holds the row's AutoNum; if its text is not an integer, TryParse leaves the
        ' key at 0.
        Integer.TryParse(oRow.Cells(WEBDOWN_KEY_R18).Value.ToString, oKey)
        oDr = DirectCast(m_dtR18.Rows.Find(oKey), dsSanpaiWEB.dtR18Row)
        ' The mask keeps every bit except those in iKbn, for example iKbn 4 turns ErrKbn 6 into 2.
        oDr.ErrKbn = oDr.ErrKbn And (Integer.MaxValue Xor iKbn)
        oDr.WarnKbn = oDr.WarnKbn And (Integer.MaxValue Xor iKbn)

        Call UpdateDtR18_(oDr, oRow)

    End Sub

    ''' <summary>
    ''' Sets iKbn as an error on the current R18 row and clears the same bits from its warnings, so
    ''' one cause is never both error and warning.
    ''' </summary>
    Private Sub CurrentDtR18Err_(ByVal iKbn As Integer)
        If dgvManiR18.CurrentRow Is Nothing Then
            Exit Sub
        End If

        Dim oRow As DataGridViewRow = dgvManiR18.Rows(dgvManiR18.CurrentRow.Index)
        Dim oKey As Integer = 0
        Dim oDr As dsSanpaiWEB.dtR18Row = Nothing

        Integer.TryParse(oRow.Cells(WEBDOWN_KEY_R18).Value.ToString, oKey)
        oDr = DirectCast(m_dtR18.Rows.Find(oKey), dsSanpaiWEB.dtR18Row)
        ' Or adds the bits without touching others, so setting the same iKbn twice has no further
        ' effect.
        oDr.ErrKbn = oDr.ErrKbn Or iKbn
        oDr.WarnKbn = oDr.WarnKbn And (Integer.MaxValue Xor iKbn)

        Call UpdateDtR18_(oDr, oRow)

    End Sub

    ''' <summary>
    ''' Reverse of CurrentDtR18Err_: the iKbn bits move from ErrKbn to WarnKbn for the current R18
    ''' row before the header is repainted.
    ''' </summary>
    Private Sub CurrentDtR18Warn_(ByVal iKbn As Integer)
        If dgvManiR18.CurrentRow Is Nothing Then
            Exit Sub
        End If

        Dim oRow As DataGridViewRow = dgvManiR18.Rows(dgvManiR18.CurrentRow.Index)
        Dim oKey As Integer = 0
        Dim oDr As dsSanpaiWEB.dtR18Row = Nothing

        Integer.TryParse(oRow.Cells(WEBDOWN_KEY_R18).Value.ToString, oKey)
        oDr = DirectCast(m_dtR18.Rows.Find(oKey), dsSanpaiWEB.dtR18Row)
        oDr.ErrKbn = oDr.ErrKbn And (Integer.MaxValue Xor iKbn)
        oDr.WarnKbn = oDr.WarnKbn Or iKbn

        Call UpdateDtR18_(oDr, oRow)

    End Sub

#End Region

#Region " <<<<<==== データ展開修正(R02 - 依頼人情報ＴＢ) ====>>>>> "
    ''' <summary>
    ''' Same storing step as EditR18_ for a dtR02 row, but the cell color depends only on the stored
    ''' code: zero is red, anything else white. The combo's SelectedIndex is not consulted.
    ''' </summary>
    Private Sub EditR02_(ByVal iKey As Integer, ByVal sCol1 As String, ByVal sCol2 As String,
                         ByVal oVal1 As Object, ByVal oVal2 As Object, ByVal oRow As DataGridViewRow,
                         ByVal oCmb As Combo)
        Dim dr As dsSanpaiWEB.dtR02Row = Nothing
        Dim sCol As String = sCol1 & "R02"      '0:skip

        ' iKey must be the primary key of an existing dtR02 row for Find to return it.
        dr = DirectCast(m_dtR02.Rows.Find(iKey), dsSanpaiWEB.dtR02Row)
        dr(sCol1) = oVal1
        dr(sCol2) = Val(oVal2.ToString)     'Cate
        If CInt(dr(sCol2)) = 0 Then
            'マスターにない値
            oRow.Cells(sCol).Style.BackColor = Color.Red
            oRow.Cells(sCol).Style.SelectionBackColor = Color.Red
        Else
            oRow.Cells(sCol).Style.BackColor = Color.White
            oRow.Cells(sCol).Style.SelectionBackColor = Color.White
        End If

        ' The combo copies the cell color from the current row of dgvManiR02, so oRow is expected
        ' to be that row.
        oCmb.BackColor = dgvManiR02(sCol, dgvManiR02.CurrentRow.Index).Style.BackColor
        Call UpdateDtR02_(dr, oRow)
    End Sub

    ''' <summary>
    ''' Marks a dtR02 row as an error only when db_YbCode is 0, and carries the result over to
    ''' whichever R18 row is current.
    ''' </summary>
    Private Sub UpdateDtR02_(ByVal dr As dsSanpaiWEB.dtR02Row, ByVal oRow As DataGridViewRow)
        Dim bFlg As Boolean = False

        If dr.db_YbCode = 0 Then
            bFlg = True
        End If

        dr.ErrFlg = bFlg
        '　エラー行 Or 警告行　アラート（背景色変更)
        If bFlg = True Then
            oRow.HeaderCell.Style.SelectionBackColor = Color.Red
            oRow.HeaderCell.Style.BackColor = Color.Red

            ' The R02 error is also recorded on the current R18 row as WEBDOWN_ERR_R02 bits in
            ' ErrKbn, which turns that row's header gold or red through UpdateDtR18_.
            Call CurrentDtR18Err_(WEBDOWN_ERR_R02)

        Else
            oRow.HeaderCell.Style.SelectionBackColor = Color.Empty
            oRow.HeaderCell.Style.BackColor = Color.Empty

            ' When the R02 row is complete, the same bits are cleared from both ErrKbn and WarnKbn
            ' of the current R18 row.
            Call CurrentDtR18_(WEBDOWN_ERR_R02)
        End If
    End Sub
#End Region

#Region " <<<<<==== データ展開修正(R19 - 依頼人情報ＴＢ) ====>>>>> "
    ''' <summary>
    ''' Same code-based coloring as EditR02_, applied to a dtR19 row and the dgvManiR19 grid; iKey
    ''' must be the primary key of an existing dtR19 row.
    ''' </summary>
    Private Sub EditR19_(ByVal iKey As Integer, ByVal sCol1 As String, ByVal sCol2 As String,
                         ByVal oVal1 As Object, ByVal oVal2 As Object, ByVal oRow As DataGridViewRow,
                         ByVal oCmb As Combo)
        Dim dr As dsSanpaiWEB.dtR19Row = Nothing
        Dim sCol As String = sCol1 & "R19"      '0:skip

        dr = DirectCast(m_dtR19.Rows.Find(iKey), dsSanpaiWEB.dtR19Row)
        dr(sCol1) = oVal1
        dr(sCol2) = Val(oVal2.ToString)     'Cate
        If CInt(dr(sCol2)) = 0 Then
            'マスターにない値
            oRow.Cells(sCol).Style.BackColor = Color.Red
            oRow.Cells(sCol).Style.SelectionBackColor = Color.Red
        Else
            oRow.Cells(sCol).Style.BackColor = Color.White
            oRow.Cells(sCol).Style.SelectionBackColor = Color.White
        End If

        ' The combo takes the color of the edited cell in dgvManiR19's current row, and
        ' UpdateDtR19_ then receives the updated row and grid row.
        oCmb.BackColor = dgvManiR19(sCol, dgvManiR19.CurrentRow.Index).Style.BackColor
        Call UpdateDtR19_(dr, oRow)
    End Sub

#End Region

End Class
