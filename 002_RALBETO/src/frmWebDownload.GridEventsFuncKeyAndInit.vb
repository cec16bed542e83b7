' Wires up the event handlers and start-up helpers for a form that stacks several DataGridViews at
' one spot, with one of them shown in front at a time. Function keys, buttons and the Find dialog
' pick which grid comes forward: every function key first hides the grids and then dispatches on
' the key, with Ctrl choosing a separate branch. The grids share one scroll routine, driven from
' clicks, row entry, scrolling and column resizing. Many handlers do nothing until m_bOpen is
' true, and m_bRetry blocks queries and function keys while it is set. InitDataGridView_ must
' place the grids before any of them is brought forward, and InitCombo_ fills the combos used in
' the headers and grids.
Imports GrapeCity.Win.Input

Partial Public Class frmWebDownload
    Inherits System.Windows.Forms.Form

    '前画面識別


    '環境M99有りかどうか
    'DGVコンバー制御フラグ

    '検索用プロパティ

    '<summary> DGV「コンバー連動制御」 </summary>
    Private Sub cmbSScdR13_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles cmbSScdR13.Validating

        'コンバーのキャスト
        Dim m As Combo = DirectCast(sender, Combo)

        'コンバーの表示状態になっているか調べる
        If m.Visible Then
            'コンバーの入力フォーマットを変換
            cmbSScdR13_SelectedIndexChanged(m, e)

            'コンバーに入力がある場合
            If m.Text <> "" Then

                'IDに値がない場合
                If m.SelectedIndex = -1 Then

                    'エラーメッセージ表示
                    Me.TipMsg.Show(m, m_comboErrInfo)

                    ' Cancelling the validation keeps focus in the combo while its text matches no
                    ' list item. Clearing the text lets focus move on, because the check only runs
                    ' when Text is not empty.
                    e.Cancel = True

                End If

            End If

        End If

    End Sub

    '< summary > DGV「小分類名コンバー上KeyDownEvent(ＫＩＮＧコード検索ﾎﾟｯﾌﾟｱｯﾌﾟ) 」 </summary>
    Private Sub cmbSSjcdR13_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbSSjcdR13.KeyDown
        '型変換
        Dim m As Combo = DirectCast(sender, Combo)
        ' Starts at 0, and Integer.TryParse also writes 0 when it fails, so a blank or non-numeric
        ' code such as "12A" reaches the search as 0.
        Dim SSresult As Integer = 0

        Select Case e.KeyCode
            Case Keys.K
                ' With no current row there is no code to read, so the K key is ignored.
                If dgvManiR13.CurrentRow Is Nothing Then Exit Sub
                ' The code is read from the current row's db_SScodeR13 cell, not from the combo
                ' being edited.
                Integer.TryParse(dgvManiR13.Item("db_SScodeR13", dgvManiR13.CurrentRow.Index).Value.ToString, SSresult)
                Call DoFindKana_(m, SelectKanaTypeNum.Sansho, SSresult)
        End Select
    End Sub

    '< summary> DGV 「コンバーのSelect」 </summary>
    Private Sub cmbSSjcdR13_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbSSjcdR13.SelectedIndexChanged
        ''コンバーの表示状態になっているか調べる
        If Not m_bOpen Then Exit Sub
        ' Both m_bOpen and m_bIndex must be true before the grid row is touched. Otherwise the
        ' selection change is ignored.
        If Not m_bIndex Then Exit Sub
        If dgvManiR13.CurrentRow Is Nothing Then Exit Sub
        'キャスト
        Const col As String = "db_SSjcodeR13"
        ' The code column and the name column are updated together. Their "R13" suffix is stripped
        ' before they are passed on, so "db_SSjcodeR13" goes out as "db_SSjcode".
        Const col2 As String = "db_SSjnameR13"
        ' The row is looked up through CurrentRow, so the combo edits whichever row holds the
        ' grid's current cell.
        Dim dgvR13 As DataGridViewRow = dgvManiR13.Rows(dgvManiR13.CurrentRow.Index)
        Dim m As Combo = DirectCast(sender, Combo)
        Dim c As DataGridViewCell = dgvR13.Cells(col)
        Dim c2 As DataGridViewCell = dgvR13.Cells(col2)
        Dim idR13 As Integer = 0

        ' The work only runs while the combo is visible. The Validating handler also calls this
        ' method directly, passing CancelEventArgs as the EventArgs.
        If m.Visible Then
            ' This call runs first, so the cell values read on the next lines are the ones left
            ' after the combo selection has been applied to both cells.
            ComboSelectedIndexChangedEx_(m, c, c2)
            ' The row key comes from the WEBDOWN_KEY_R13 column and falls back to 0 when it does
            ' not parse as an integer.
            Integer.TryParse(dgvR13.Cells(WEBDOWN_KEY_R13).Value.ToString, idR13)
            ' Example: with a key cell of "15", EditR13Ex_ receives 15, "db_SSjcode",
            ' "db_SSjname", the two cell values, the row and the combo.
            EditR13Ex_(idR13, col.Replace("R13", ""), col2.Replace("R13", ""), c.Value, c2.Value, dgvR13, m)
        End If

    End Sub

    '< summary >  DGV「コンバー名消し込み」 </summary>
    Private Sub cmbSSjcdR13_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles cmbSSjcdR13.Validating
        'コンバーのキャスト
        Dim m As Combo = DirectCast(sender, Combo)

        'コンバーの表示状態になっているか調べる
        If m.Visible Then

            'コンバーの入力フォーマットを変換
            cmbSSjcdR13_SelectedIndexChanged(m, e)

            'コンバーに入力がある場合
            If m.Text <> "" Then

                'IDに値がない場合
                If m.SelectedIndex = -1 Then

                    'エラーメッセージ表示
                    Me.TipMsg.Show(m, m_comboErrInfo)

                    'フォーカスキャンセル
                    e.Cancel = True

                End If

            End If

        End If
    End Sub

    '< summary > 総合ヘッダー「コンバーアップデート」 </summary>
    Private Sub cmbUpdate_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbUpdate.SelectedIndexChanged
        ''コンバーの表示状態になっているか調べる
        If Not m_bOpen Then Exit Sub
        'キャスト
        Dim m As Combo = DirectCast(sender, Combo)
        ' The selected index is read only after the m_bOpen gate, so nothing here runs before the
        ' form is open.
        Dim idx As Integer = m.SelectedIndex

    End Sub

    '< summary > 総合ヘッダー「期末ラジオボタン」 </summary>
    Private Sub rbnMdate_CheckedChanged(sender As Object, e As System.EventArgs) Handles rbnMdate.CheckedChanged
        ' Radio changes made before m_bOpen is true do not reach ChangeOption_.
        If Not m_bOpen Then Exit Sub
        'キャスト
        Dim m As RadioButton = DirectCast(sender, RadioButton)
        ' All three radio buttons hand themselves to the same ChangeOption_. CheckedChanged fires
        ' for the button being cleared as well as the one being set, so a single switch can call
        ' ChangeOption_ twice.
        ChangeOption_(m)
    End Sub

    '< summary > 総合ヘッダー「期末ラジオボタン」 </summary>
    Private Sub rbnMno_CheckedChanged(sender As Object, e As System.EventArgs) Handles rbnMno.CheckedChanged
        ' Shares the m_bOpen gate and the ChangeOption_ routing of the other two radio buttons.
        If Not m_bOpen Then Exit Sub
        'キャスト
        Dim m As RadioButton = DirectCast(sender, RadioButton)
        ChangeOption_(m)
    End Sub

    '< summary > 総合ヘッダー「期末ラジオボタン」 </summary>
    Private Sub rbnNumber_CheckedChanged(sender As Object, e As System.EventArgs) Handles rbnNumber.CheckedChanged
        ' Shares the m_bOpen gate and the ChangeOption_ routing of the other two radio buttons.
        If Not m_bOpen Then Exit Sub
        'キャスト
        Dim m As RadioButton = DirectCast(sender, RadioButton)
        ChangeOption_(m)
    End Sub

    Private Sub btnQuery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuery.Click
        ' While m_bRetry is set, the button does nothing. The function-key handler checks the same
        ' flag.
        If m_bRetry Then Exit Sub

        ' Starts the transfer; the query button has no other effect.
        TransFile_()


    End Sub

    ''' <summary>
    ''' Prints through PrintOut_ with no gate, so it also runs while m_bRetry is set.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        PrintOut_()
    End Sub

    ''' <summary>
    ''' Runs PrintUkeEx_ with no gate, like the print button.
    ''' </summary>
    Private Sub btnUke_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUke.Click

        PrintUkeEx_()

    End Sub

    ''' <summary>
    ''' The grids are hidden first, so only the R32 grid is brought forward afterwards.
    ''' </summary>
    Private Sub btnRadial_Click(sender As Object, e As System.EventArgs) Handles btnRadial.Click
        Call DataGridViewHide_()
        Call FrontDataGridViewR32_()
    End Sub

    Private Sub btnFind_Click(sender As Object, e As EventArgs) Handles btnFind.Click
        ' The current search conditions are given to the dialog, and they are replaced only if the
        ' dialog returns OK.
        Dim sfrm As New frmFindDownload
        sfrm.FindData = m_tagPara
        ' The result is kept in bOK because the dialog is disposed before the grid is refreshed.
        Dim bOK As Boolean = sfrm.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK
        If bOK Then
            m_tagPara = sfrm.FindData
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here once
        ' its FindData has been read.
        sfrm.Dispose()
        ' On OK the R18 grid is cleared, brought forward and reloaded with the new conditions. On
        ' Cancel the grids stay as they were.
        If bOK Then
            '検索ボタンを押した時
            Me.ClearDataGridView_(1)
            Me.dgvManiR18.BringToFront()
            Me.SetManiR18_(False)
            'ヘッダー部にフォーカス移動
            Me.dgvManiR18.Select()
        End If

    End Sub

    Private Sub edtMnos_TextChanged(sender As Object, e As EventArgs) Handles edtMnos.TextChanged

    End Sub

    Private Sub edtMnos_GotFocus(sender As Object, e As EventArgs) Handles edtMnos.GotFocus
    End Sub

    ''' <summary>
    ''' Shows the input hint prepared in SetBalloonTipInfo_ while the mouse rests over the field.
    ''' </summary>
    Private Sub edtMnos_MouseHover(sender As Object, e As EventArgs) Handles edtMnos.MouseHover
        '入力説明のコントロール要素とイベントを紐付けるエディット
        Dim m As Edit = DirectCast(sender, Edit)

        '説明ボールーンの表示
        Me.TipMsg.Show(m, m_editInfo)

    End Sub

    ''' <summary>
    ''' Hides the same tip object that the hover handler showed.
    ''' </summary>
    Private Sub edtMnos_MouseLeave(sender As Object, e As EventArgs) Handles edtMnos.MouseLeave
        '入力説明のボールーンを隠す
        Me.TipMsg.Hide()
    End Sub

    ''' <summary>
    ''' Nothing happens when the start date is cleared, so the end date keeps its limit and value.
    ''' </summary>
    Private Sub dteMdates_Validated(sender As Object, e As EventArgs) Handles dteMdates.Validated
        '検索開始日がDateEdit型にキャストする
        Dim cmbsender As GrapeCity.Win.Input.Date = DirectCast(sender, GrapeCity.Win.Input.Date)

        '値が入っている場合
        If Not cmbsender.Value Is Nothing Then

            '検索開始を変更したら、戻り値値が返った後の処理をする
            dteMdatee.MaxDate = SetMaxDate_(cmbsender.Value)

            '検索終了に検索開始を初期表示する
            dteMdatee.Value = cmbsender.Value

        End If
    End Sub

    ''' <summary>
    ''' Until m_bOpen is true, end dates are not clamped.
    ''' </summary>
    Private Sub dteMdatee_ValueChanged(sender As Object, e As EventArgs) Handles dteMdatee.ValueChanged
        If Not m_bOpen Then Exit Sub
        'キャスト
        Dim m As GrapeCity.Win.Input.Date = DirectCast(sender, GrapeCity.Win.Input.Date)

        ' A value later than MaxDate is pulled back to MaxDate. Setting Value here raises
        ' ValueChanged again, but the second pass is within range and stops.
        If Not m.Value Is Nothing AndAlso m.Value > m.MaxDate Then
            m.Value = m.MaxDate

        End If
    End Sub

    Private Sub numMnos_Validated(sender As Object, e As EventArgs) Handles numMnos.Validated
        'キャスト
        Dim m As Number = DirectCast(sender, Number)

        ' The end number may lie at most 3000 above the start. Example: a start of 1000 gives a
        ' maximum of 4000, and the end is then reset to 1000. The limit is set before the value so
        ' that the value always fits.
        numMnoe.MaxValue = CDec(numMnos.Value) + 3000
        numMnoe.Value = m.Value
    End Sub

    Private Sub dgvManiR18_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvManiR18.CellContentClick

    End Sub

    '< summary > DGVセルダブルクリックイベント </summary>
    Private Sub dgvManiR18_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvManiR18.CellDoubleClick
        ' A row index of -1 means the header was double-clicked, so no master form opens.
        If e.RowIndex > -1 Then
            ' The row is taken from CurrentRow rather than e.RowIndex.
            Dim oRow As DataGridViewRow = Me.dgvManiR18.Rows(Me.dgvManiR18.CurrentRow.Index)
            Dim id As Integer = 0
            ' The key falls back to 0 when the WEBDOWN_KEY_R18 cell does not parse as an integer.
            Integer.TryParse(oRow.Cells(WEBDOWN_KEY_R18).Value.ToString, id)
            ' Columns are matched by position: 20, 30, 64 and 68 each open a different master
            ' form. Reordering the grid's columns changes which double-click opens what.
            Select Case e.ColumnIndex
                Case 20
                    MasterM01Show_(id)
                    ' This flag is set after the master form call returns, and the same is done
                    ' with m_bCmbS for column 64.
                    m_bCmbH = True
                Case 30
                    MasterM02Show_(id)
                Case 64
                    MasterM05Show_(id)
                    m_bCmbS = True
                Case 68
                    MasterM06Show_(id)
                Case Else
                    ' Any other column ends the handler without opening a form.
                    Exit Sub
            End Select
        End If

    End Sub


    Private Sub dgvManiR18_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dgvManiR18.CellEnter

    End Sub

    '< summary > DGV CellMouseClickイベント </summary>
    Private Sub dgvManiR18_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvManiR18.CellMouseClick
        'セルのクリックイベント取得
        If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then Exit Sub
        'キャスト
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        ' Header clicks (index -1) and empty cells are ignored, so no scroll or cell-enter work is
        ' done for them.
        If dgv.Item(e.ColumnIndex, e.RowIndex).Value Is Nothing Then Exit Sub
        '横スクロール時の制御
        DataGridViewScroll_(dgv)
        ' The R18 grid uses its own cell-enter routine. The other grids share
        ' DataGridViewCellEnter_.
        dgvManiR18CellEnter_(dgv, e.ColumnIndex, e.RowIndex)

    End Sub

    Private Sub dgvManiR18_ColumnWidthChanged(sender As Object, e As DataGridViewColumnEventArgs) Handles dgvManiR18.ColumnWidthChanged
        ' Width changes raised before m_bOpen is true are ignored, so layout done while the form
        ' opens triggers no scroll work.
        If Not m_bOpen Then Exit Sub

        'キャスト
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        DataGridViewScroll_(dgv)
    End Sub

    '< summary > DGV KeyDownイベント </summary>
    Private Sub dgvManiR18_KeyDown(sender As Object, e As KeyEventArgs) Handles dgvManiR18.KeyDown
        'キャスト
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)

        ' The Delete key needs a current row, because both the table row and the grid row are
        ' found through it.
        If dgv.RowCount = 0 OrElse dgv.CurrentRow Is Nothing Then Exit Sub

        Select Case e.KeyCode
            Case Keys.Delete
                ' The backing DataTable row is found by its primary key taken from the grid's key
                ' column, and marked deleted. This must come before RemoveAt, since both lines
                ' read CurrentRow. Rows.Find needs m_dtR18 to have a primary key.
                m_dtR18.Rows.Find(dgv.Item(WEBDOWN_KEY_R18, dgv.CurrentRow.Index).Value).Delete()
                dgv.Rows.RemoveAt(dgv.CurrentRow.Index)
                ' Only when the last row has gone is the scroll routine rerun for the empty grid.
                If dgv.Rows.Count = 0 Then
                    '売上明細が全てなくなってしまった場合に、スクロール制御
                    DataGridViewScroll_(dgv)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' The scroll routine is rerun on every row entry, including keyboard moves.
    ''' </summary>
    Private Sub dgvManiR18_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dgvManiR18.RowEnter
        'CellMouseClickイベントがないので、行Enter時にスクロール処理をする
        DataGridViewScroll_(Me.dgvManiR18)
    End Sub

    Private Sub dgvManiR18_RowHeaderMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvManiR18.RowHeaderMouseDoubleClick
        'キャスト
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)

        ' Needs a current row, because the manifest number and web key are read from it, not from
        ' the event arguments.
        If dgv.RowCount = 0 OrElse dgv.CurrentRow Is Nothing Then Exit Sub
        Dim mno As Decimal = 0
        Dim w_id As Integer = 0
        Dim idx As Integer = dgv.CurrentRow.Index
        ' Both values fall back to 0 when they do not parse, so DoOpenMani_ can receive 0 for
        ' either.
        Decimal.TryParse(dgv.Item("MnoR18", idx).Value.ToString, mno)
        Integer.TryParse(dgv.Item("web_KeyNumR18", idx).Value.ToString, w_id)
        DoOpenMani_(mno, w_id)

    End Sub

    Private Sub dgvManiR18_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles dgvManiR18.MouseDoubleClick
        'Monoは行ヘッダーのダブルクリックイベントを出さず、行も移さないので、ここで受ける（.NETでは行ヘッダーのイベントが受ける）
        If Type.GetType("Mono.Runtime") Is Nothing Then Exit Sub
        ' Hit-tests the mouse position to see whether the double-click landed on a row header.
        Dim hit As DataGridView.HitTestInfo = dgvManiR18.HitTest(e.X, e.Y)
        If hit.Type <> DataGridViewHitTestType.RowHeader Then Exit Sub
        ' The current cell is moved onto the clicked row, because the row-header handler reads
        ' CurrentRow. It keeps the current column, or uses the first displayed scrolling column
        ' when there is no current cell.
        dgvManiR18.CurrentCell = dgvManiR18.Item(If(dgvManiR18.CurrentCell Is Nothing, dgvManiR18.FirstDisplayedScrollingColumnIndex, dgvManiR18.CurrentCell.ColumnIndex), hit.RowIndex)
        ' Passing Nothing for the event arguments works because the row-header handler never reads
        ' them.
        dgvManiR18_RowHeaderMouseDoubleClick(sender, Nothing)
    End Sub

    ''' <summary>
    ''' Scrolling reruns the shared scroll routine for this grid.
    ''' </summary>
    Private Sub dgvManiR18_Scroll(sender As Object, e As ScrollEventArgs) Handles dgvManiR18.Scroll
        'スクロールしてる時に、列幅の調整をする
        DataGridViewScroll_(dgvManiR18)
    End Sub

    Private Sub dgvManiR18_Validated(sender As Object, e As EventArgs) Handles dgvManiR18.Validated


    End Sub

    Private Sub dgvManiR02_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvManiR02.CellContentClick

    End Sub


    '< summary > DGV CellMouseClickイベント </summary>
    Private Sub dgvManiR02_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvManiR02.CellMouseClick
        'セルのクリックイベント取得
        If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then Exit Sub
        'キャスト
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        ' Clicks on empty cells are skipped. Others update the scroll position and then run the
        ' shared DataGridViewCellEnter_.
        If dgv.Item(e.ColumnIndex, e.RowIndex).Value Is Nothing Then Exit Sub
        '横スクロール時の制御
        DataGridViewScroll_(dgv)
        DataGridViewCellEnter_(dgv, e.ColumnIndex, e.RowIndex)

    End Sub

    Private Sub dgvManiR02_ColumnWidthChanged(sender As Object, e As DataGridViewColumnEventArgs) Handles dgvManiR02.ColumnWidthChanged
        ' Width changes are ignored until m_bOpen is true.
        If Not m_bOpen Then Exit Sub

        'キャスト
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        DataGridViewScroll_(dgv)
    End Sub

    ''' <summary>
    ''' Row entry reruns the scroll routine, as on the R18 grid.
    ''' </summary>
    Private Sub dgvManiR02_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dgvManiR02.RowEnter
        'CellMouseClickイベントがないので、行Enter時にスクロール処理をする
        DataGridViewScroll_(Me.dgvManiR02)
    End Sub

    Private Sub dgvManiR02_Scroll(sender As Object, e As ScrollEventArgs) Handles dgvManiR02.Scroll
        'スクロールしてる時に、列幅の調整をする
        DataGridViewScroll_(Me.dgvManiR02)
    End Sub

    Private Sub dgvManiR02_Validated(sender As Object, e As EventArgs) Handles dgvManiR02.Validated

    End Sub

    Private Sub dgvManiR19_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvManiR19.CellContentClick

    End Sub

    '< summary > DGVセルダブルクリックイベント </summary>
    Private Sub dgvManiR19_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvManiR19.CellDoubleClick
        ' Double-clicks on the header row are skipped.
        If e.RowIndex > -1 Then
            Dim oRow As DataGridViewRow = Me.dgvManiR19.Rows(Me.dgvManiR19.CurrentRow.Index)
            Dim id As Integer = 0
            ' The key falls back to 0 when it does not parse.
            Integer.TryParse(oRow.Cells(WEBDOWN_KEY_R19).Value.ToString, id)
            ' Column 7 opens the M03 form and sets m_bCmbT. Column 35 opens the M04 form only when
            ' m_bEnv is true. Other columns do nothing.
            Select Case e.ColumnIndex
                Case 7
                    MasterM03Show_(id)
                    m_bCmbT = True
                Case 35
                    If m_bEnv Then MasterM04Show_(id)

                Case Else
                    Exit Sub
            End Select
        End If
    End Sub

    '< summary > DGV CellMouseClickイベント </summary>
    Private Sub dgvManiR19_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvManiR19.CellMouseClick
        'セルのクリックイベント取得
        If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then Exit Sub
        'キャスト
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        ' The same click handling as the R02 grid: empty cells and headers are skipped.
        If dgv.Item(e.ColumnIndex, e.RowIndex).Value Is Nothing Then Exit Sub
        '横スクロール時の制御
        DataGridViewScroll_(dgv)
        DataGridViewCellEnter_(dgv, e.ColumnIndex, e.RowIndex)

    End Sub

    Private Sub dgvManiR19_ColumnWidthChanged(sender As Object, e As DataGridViewColumnEventArgs) Handles dgvManiR19.ColumnWidthChanged
        ' Width changes are ignored until m_bOpen is true.
        If Not m_bOpen Then Exit Sub

        'キャスト
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        DataGridViewScroll_(dgv)
    End Sub

    Private Sub dgvManiR19_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dgvManiR19.RowEnter
        'CellMouseClickイベントがないので、行Enter時にスクロール処理をする
        DataGridViewScroll_(Me.dgvManiR19)
    End Sub

    Private Sub dgvManiR19_Scroll(sender As Object, e As ScrollEventArgs) Handles dgvManiR19.Scroll
        'スクロールしてる時に、列幅の調整をする
        DataGridViewScroll_(Me.dgvManiR19)
    End Sub

    Private Sub dgvManiR19_Validated(sender As Object, e As EventArgs) Handles dgvManiR19.Validated

    End Sub


    Private Sub dgvManiR04_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvManiR04.CellContentClick

    End Sub

    Private Sub dgvManiR04_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvManiR04.CellDoubleClick
        ' Only column 6 reacts. It also needs m_bEnv and a real data row, so a header double-click
        ' does nothing.
        Select Case e.ColumnIndex
            Case 6
                If m_bEnv Then
                    If e.RowIndex > -1 Then
                        ' One M06 form is kept in m_frmM06 and reused. A new one is created only
                        ' when none exists yet or the last one was closed and disposed.
                        If m_frmM06 Is Nothing OrElse m_frmM06.IsDisposed Then
                            m_frmM06 = New frmMaster_M06
                        End If
                        ' Show keeps the form modeless, and Select brings an already open instance
                        ' to the front.
                        m_frmM06.Show()
                        m_frmM06.Select()
                    End If
                End If
        End Select
    End Sub

    '< summary > DGV CellMouseClickイベント </summary>
    Private Sub dgvManiR04_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvManiR04.CellMouseClick
        'セルのクリックイベント取得
        If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then Exit Sub
        'キャスト
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        ' Headers and empty cells are skipped before the scroll and cell-enter work.
        If dgv.Item(e.ColumnIndex, e.RowIndex).Value Is Nothing Then Exit Sub
        '横スクロール時の制御
        DataGridViewScroll_(dgv)
        DataGridViewCellEnter_(dgv, e.ColumnIndex, e.RowIndex)

    End Sub

    Private Sub dgvManiR04_ColumnWidthChanged(sender As Object, e As DataGridViewColumnEventArgs) Handles dgvManiR04.ColumnWidthChanged
        ' Width changes are ignored until m_bOpen is true.
        If Not m_bOpen Then Exit Sub

        'キャスト
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        DataGridViewScroll_(dgv)
    End Sub

    Private Sub dgvManiR04_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dgvManiR04.RowEnter
        'CellMouseClickイベントがないので、行Enter時にスクロール処理をする
        DataGridViewScroll_(Me.dgvManiR04)
    End Sub

    Private Sub dgvManiR04_Scroll(sender As Object, e As ScrollEventArgs) Handles dgvManiR04.Scroll
        'スクロールしてる時に、列幅の調整をする
        DataGridViewScroll_(Me.dgvManiR04)
    End Sub

    Private Sub dgvManiR04_Validated(sender As Object, e As EventArgs) Handles dgvManiR04.Validated

    End Sub


    Private Sub dgvManiR13_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvManiR13.CellContentClick

    End Sub
    ''' <summary>
    ''' 環境マスター起動
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>ＳＭＳのみ</remarks>
    Private Sub dgvManiR13_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvManiR13.CellDoubleClick
        ' The same single-instance M06 handling as the R04 grid, limited to column 6 and to m_bEnv
        ' being true.
        Select Case e.ColumnIndex
            Case 6
                If m_bEnv Then
                    If e.RowIndex > -1 Then
                        If m_frmM06 Is Nothing OrElse m_frmM06.IsDisposed Then
                            m_frmM06 = New frmMaster_M06
                        End If
                        m_frmM06.Show()
                        m_frmM06.Select()
                    End If
                End If
        End Select
    End Sub

    '< summary > DGV CellMouseClickイベント </summary>
    Private Sub dgvManiR13_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvManiR13.CellMouseClick
        'セルのクリックイベント取得
        If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then Exit Sub
        'キャスト
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        ' Headers and empty cells are skipped before the scroll and cell-enter work.
        If dgv.Item(e.ColumnIndex, e.RowIndex).Value Is Nothing Then Exit Sub
        '横スクロール時の制御
        DataGridViewScroll_(dgv)
        DataGridViewCellEnter_(dgv, e.ColumnIndex, e.RowIndex)

    End Sub

    Private Sub dgvManiR13_ColumnWidthChanged(sender As Object, e As DataGridViewColumnEventArgs) Handles dgvManiR13.ColumnWidthChanged
        ' Width changes are ignored until m_bOpen is true.
        If Not m_bOpen Then Exit Sub

        'キャスト
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        DataGridViewScroll_(dgv)
    End Sub

    Private Sub dgvManiR13_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dgvManiR13.RowEnter
        'CellMouseClickイベントがないので、行Enter時にスクロール処理をする
        DataGridViewScroll_(Me.dgvManiR13)
    End Sub

    Private Sub dgvManiR13_Scroll(sender As Object, e As ScrollEventArgs) Handles dgvManiR13.Scroll
        'スクロールしてる時に、列幅の調整をする
        DataGridViewScroll_(Me.dgvManiR13)
    End Sub

    Private Sub dgvManiR13_Validated(sender As Object, e As EventArgs) Handles dgvManiR13.Validated

    End Sub


    Private Sub funcKey_FunctionKeyPress(sender As Object, e As GrapeCity.Win.Input.FunctionKeyPressEventArgs) Handles funcKey.FunctionKeyPress
        'コントロールキーをもとにCWEBDLをスイッチング
        Dim key As Boolean = True

        ' Marking the key handled stops it from being processed further, even while m_bRetry
        ' blocks the work below.
        e.Handled = True

        ' While m_bRetry is set, function keys are swallowed and nothing runs.
        If Not m_bRetry Then
            ' Every function key hides the grids first. The F1 to F9 branches then bring one grid
            ' forward, but F10, F11, F12 and Ctrl keys other than F5 leave them hidden.
            Call DataGridViewHide_()
            ' key is always True, so this tests whether Ctrl is held.
            If key = e.Control Then
                Call funcKeyCtrl_(sender, e)
            Else
                Call funcKeyNoml_(sender, e)

            End If
            ' Runs after either branch for every key. On F10 the branch has already set
            ' m_bF10_Processed by the time this is called.
            Do_F10_(e.Key)
        End If
        'ファンクションキー振り分け処理⇒Webﾀﾞｳﾝ用
    End Sub

    Private Sub funcKeyNoml_(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.FunctionKeyPressEventArgs)

        ' F1 to F9 each bring forward one grid, F10 only sets a flag for Do_F10_, F11 writes to
        ' the database, and F12 closes the form.
        Select Case e.Key
            Case GrapeCity.Win.Input.ButtonKeys.F1
                Call FrontDataGridViewR18_()
            Case GrapeCity.Win.Input.ButtonKeys.F2
                Call FrontDataGridViewR02_()
            Case GrapeCity.Win.Input.ButtonKeys.F3
                Call FrontDataGridViewR19_()
            Case GrapeCity.Win.Input.ButtonKeys.F4
                Call FrontDataGridViewR04_()
            Case GrapeCity.Win.Input.ButtonKeys.F5
                Call FrontDataGridViewR13_()
            Case GrapeCity.Win.Input.ButtonKeys.F6
                Call FrontDataGridViewR05_()
            Case GrapeCity.Win.Input.ButtonKeys.F7
                Call FrontDataGridViewR06_()
            Case GrapeCity.Win.Input.ButtonKeys.F8
                Call FrontDataGridViewR08_()
            Case GrapeCity.Win.Input.ButtonKeys.F9
                Call FrontDataGridViewE01_()
            Case GrapeCity.Win.Input.ButtonKeys.F10
                m_bF10_Processed = True
            Case GrapeCity.Win.Input.ButtonKeys.F11
                UpdateDataBase_()
            Case GrapeCity.Win.Input.ButtonKeys.F12
                Me.Close()
        End Select

    End Sub

    ''' <summary>Ctrl+F5:最新データに更新する</summary>
    Private Sub funcKeyCtrl_(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.FunctionKeyPressEventArgs)

        ' Only Ctrl+F5 is handled. Other Ctrl keys do nothing here apart from the hiding and
        ' Do_F10_ call made by the caller.
        Select Case e.Key
            Case GrapeCity.Win.Input.ButtonKeys.F5
                '２つ程をクリア(Initializeよりコードを移行）
                Call InitCombo_()
                System.Windows.Forms.MessageBox.Show("最新データに更新されました。", "再描画（暫定機能）", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)


                ' Restores each function-key caption from m_sFunc, one per index of its first
                ' dimension. An empty array leaves the captions as they are.
                For i As Integer = 0 To m_sFunc.GetLength(0) - 1
                    Me.funcKey.KeySets(FUNC_KEY).Item(i).Text = m_sFunc(i)
                Next

        End Select

    End Sub


    ''' <summary>
    ''' Each tick updates the progress display.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        '通信中を表示する
        doProgressBar_()
    End Sub

    Private Sub SetBalloonTipInfo_()
        'バルーンチップの内容を設定
        With Me.m_comboErrInfo


            ' This warning tip is the one shown by the combo Validating handlers when their text
            ' matches no item.
            .Caption = "不正な入力"

            .Icon = GrapeCity.Win.Input.IconType.Warning

            .Text = "入力されたコードはありません。"

            ' AutoClose lets the tip close by itself.
            .AutoClose = True
        End With

        With m_editInfo
            ' This tip is the input hint that the edtMnos hover handler shows.
            .Caption = "入力説明"

            .Icon = GrapeCity.Win.Input.IconType.Information

            .Text = "マニ番号とマニ番号は「，」カンマ区切りで入力してください"

            .AutoClose = True
        End With


    End Sub

    Private Sub InitCombo_()

        ' Each combo is filled by a shared loader chosen by its list type. Several unit combos
        ' share the same Unit loader.
        Call SetComboKing.m01(cmbHcd)

        Call SetComboKing.m05(cmbScd)

        Call SetComboKing.Unit(cmbUn)

        Call CCmbAsp.m11(cmbFg)

        Call SetComboKing.m13(cmbCo)

        Call SetComboKing.Unit(cmbSun)


        Call CCmbAsp.m17(cmbYb)


        Call SetComboKing.m03(cmbTcd)

        Call SetComboKing.Unit(cmbTun)

        Call SetComboKing.Unit(cmbYun)

        Call SetComboKing.m05(cmbSScdR04)

        Call SetComboKing.m05(cmbSScdR13)

        ' Picks the third entry, so the list must already hold at least three items.
        cmbFindItem.SelectedIndex = 2

        ' The list is cleared first because this method also runs on Ctrl+F5.
        cmbEdiCode.Items.Clear()
        Dim aspdat As dsAspData.Cn_kaisyaDataTable = Nothing

        Using aspdatAdp As New dsAspDataTableAdapters.Cn_kaisyaTableAdapter
            ' If the query returns no rows, the EDI list stays empty and m_iAsp is left unchanged.
            aspdat = aspdatAdp.GetDataByCnst(1)
            If 0 < aspdat.Count Then
                '-----------------------------------------------------------------
                'RALBETO_Masterの取得先変更 '22.04.12
                '-----------------------------------------------------------------
                If 0 < aspdat(0).T_CODE OrElse 0 < aspdat(0).S_CODE Then
                    m_iAsp = 1
                    Dim dtUnionM01M03M06 As dsSanpaiWEB.Union_m01_m03_m06DataTable = Nothing
                    Dim r As dsSanpaiWEB.Union_m01_m03_m06Row = Nothing

                    ' m01TableAdapterの設定
                    Using adpt As New dsSanpaiWEBTableAdapters.Union_m01_m03_m06TableAdapter

                        'm01テーブルのデータを取得
                        dtUnionM01M03M06 = adpt.GetData()
                        ' コンボボックスリストに追加
                        For Each r In dtUnionM01M03M06
                            ' Each item carries hts_code as its code and its value, and hts_name
                            ' as its description.
                            cmbEdiCode.Items.Add(New ComboItem(0, Nothing, r.hts_code, r.hts_name, r.hts_code))
                        Next
                        ' With rows, the first item is selected and its description copied into
                        ' edtEdiName. With none, the selection and the name are cleared.
                        If 0 < dtUnionM01M03M06.Count Then
                            cmbEdiCode.SelectedIndex = 0
                            edtEdiName.Text = cmbEdiCode.SelectedItem.Description.ToString
                        Else
                            cmbEdiCode.SelectedIndex = -1
                            edtEdiName.Text = ""
                        End If

                    End Using
                    ' The table outlives the adapter's Using block, so it is disposed separately.
                    If dtUnionM01M03M06 IsNot Nothing Then dtUnionM01M03M06.Dispose()

                Else
                    '-----------------------------------------------------------------
                    m_iAsp = 2
                    Dim dtApsM01 As dsAspCombo.m01ediDataTable = Nothing
                    Dim r As dsAspCombo.m01ediRow = Nothing

                    ' m01TableAdapterの設定
                    Using adpt As New dsAspComboTableAdapters.m01ediTableAdapter
                        'm01テーブルのデータを取得
                        dtApsM01 = adpt.GetData()
                        ' コンボボックスリストに追加
                        For Each r In dtApsM01
                            ' Built the same way as in the union branch, with hts_code twice and
                            ' hts_name as the description.
                            cmbEdiCode.Items.Add(New ComboItem(0, Nothing, r.hts_code, r.hts_name, r.hts_code))
                        Next
                        ' The same select-first-or-clear rule as the union branch.
                        If 0 < dtApsM01.Count Then
                            cmbEdiCode.SelectedIndex = 0
                            edtEdiName.Text = cmbEdiCode.SelectedItem.Description.ToString
                        Else
                            cmbEdiCode.SelectedIndex = -1
                            edtEdiName.Text = ""
                        End If
                    End Using
                    ' This table is also disposed outside the Using block.
                    If dtApsM01 IsNot Nothing Then dtApsM01.Dispose()
                End If
            End If
        End Using

    End Sub

    '起動時にデータグリッドをセットする
    Private Sub InitDataGridView_()
        ' Every other grid is moved onto dgvManiR18's position, so they all overlap and switching
        ' views is done by bringing one of them to the front.
        Me.dgvManiR02.Top = Me.dgvManiR18.Top
        Me.dgvManiR02.Left = Me.dgvManiR18.Left

        Me.dgvManiR04.Top = Me.dgvManiR18.Top
        Me.dgvManiR04.Left = Me.dgvManiR18.Left

        Me.dgvManiR05.Top = Me.dgvManiR18.Top
        Me.dgvManiR05.Left = Me.dgvManiR18.Left

        Me.dgvManiR06.Top = Me.dgvManiR18.Top
        Me.dgvManiR06.Left = Me.dgvManiR18.Left

        Me.dgvManiR08.Top = Me.dgvManiR18.Top
        Me.dgvManiR08.Left = Me.dgvManiR18.Left


        Me.dgvManiR13.Top = Me.dgvManiR18.Top
        Me.dgvManiR13.Left = Me.dgvManiR18.Left

        Me.dgvManiR19.Top = Me.dgvManiR18.Top
        Me.dgvManiR19.Left = Me.dgvManiR18.Left

        Me.dgvManiE01.Top = Me.dgvManiR18.Top
        Me.dgvManiE01.Left = Me.dgvManiR18.Left

        Me.dgvManiR32.Top = Me.dgvManiR18.Top
        Me.dgvManiR32.Left = Me.dgvManiR18.Left

        ' Each grid gets the same column styling, R18 included.
        StyleDataGridView_(dgvManiR02)
        StyleDataGridView_(dgvManiR04)
        StyleDataGridView_(dgvManiR05)
        StyleDataGridView_(dgvManiR06)
        StyleDataGridView_(dgvManiR08)
        StyleDataGridView_(dgvManiR13)
        StyleDataGridView_(dgvManiR18)
        StyleDataGridView_(dgvManiR19)
        StyleDataGridView_(dgvManiE01)
        StyleDataGridView_(dgvManiR32)

    End Sub

    Private Sub StyleDataGridView_(ByVal oDgv As DataGridView)
        Dim col As DataGridViewColumn = Nothing
        ' Columns are styled by name prefix, compared without case. "dt_" columns are left
        ' untouched, "db_" headers turn green, and "web_" headers turn light gray. For example,
        ' "DT_x" is skipped, while "MnoR18" gets only the centering and the tag.
        For Each col In oDgv.Columns
            ' Every column name must be at least three characters long, and any name not starting
            ' with "dt_" must be at least four, because Substring throws
            ' ArgumentOutOfRangeException on shorter names.
            If col.Name.Substring(0, 3).ToLower <> "dt_" Then
                If col.Name.Substring(0, 3).ToLower = "db_" Then
                    col.HeaderCell.Style.BackColor = Color.Green
                End If
                If col.Name.Substring(0, 4).ToLower = "web_" Then
                    col.HeaderCell.Style.BackColor = Color.LightGray
                End If
                ' Each styled column's visibility at styling time is stored in its Tag.
                col.Tag = col.Visible
                col.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            End If
        Next
    End Sub

End Class
