' Sets up a download form's search controls from stored settings and manages a stack of manifest
' grids. Init_ reads values via CSmsdb.GetRalbetoCode and restores the EDI code, extraction
' option, date and number ranges and flags; the option and find item are restored only when the
' stored date equals today. Each FrontDataGridView*_ sets m_iDgv, brings its grid to the front and
' loads detail rows for the number in the R18 grid's current row. VisibleDataGridViewColumn_ reads
' m_iDgv and the shared flags m_bAllCol1, m_bPartCol and m_bAllCol2 to step column visibility
' through stages, so the matching Front call must come first.
Option Explicit On

Imports RALBETO.CommonConst
Imports RALBETO.DataBaseConst
Imports RALBETO.com.Consts
Imports Microsoft.VisualBasic
Imports com.Chop.Nue.Web.DataBase
Imports com.Chop.Nue.Web.Cts
Imports MetaBuilders.WebControls
Imports com.Chop.Nue.Web.Utility
Imports GrapeCity.Win.Editors
Imports GrapeCity.Win.Input
Imports RALBETO.Utl
Imports RALBETO.com.win.utils

Partial Public Class frmWebDownload
    Inherits System.Windows.Forms.Form

#Region "Init_()"
    Private Sub Init_()
        ' Holds the parsed find-item code; if parsing fails it stays 0 and the combo is searched
        ' for "0".
        Dim iCompCode As Integer = 0

        Dim sEdicode As String = ""                         'EDIコード
        Dim sEdiSet As String = CSmsdb.GetRalbetoCode(1001, 9, 1) 'EDI初期コード設定

        ' The combo is searched by item value rather than display text; with no match
        ' SelectedIndex becomes -1 and the name box is cleared below.
        cmbEdiCode.SelectedIndex = cmbEdiCode.FindString(sEdiSet, -1, TargetMember.Value)   'コンボボックスのインデックスを取得
        If cmbEdiCode.SelectedIndex > -1 Then
            '該当するEDIコードがある場合
            edtEdiName.Text = cmbEdiCode.SelectedItem.Description.ToString  'コンボボックスに設定されているEDI名を設定
        Else
            edtEdiName.Text = ""
        End If

        '抽出条件の設定
        Dim dtNow As Date = Now         '現在の日付を求める
        Dim sAdate As String            '抽出条件区分
        ' The stored date is compared as "yyyy/MM/dd" text, so the saved option is reused only on
        ' the day it was stored; on any other day the last-modified-date option is forced.
        If dtNow.ToString("yyyy/MM/dd") = CSmsdb.GetRalbetoCode(1001, 1, 1) Then
            sAdate = CSmsdb.GetRalbetoCode(1001, 2, 1)
            ' Only "1", "2" and "3" pick a specific option; empty or any other text falls back to
            ' rbnMdate. ChangeOption_ runs after Checked is set so dependent controls follow the
            ' chosen button.
            Select Case sAdate
                Case "1"
                    '最終更新日チェックに設定
                    rbnMdate.Checked = True
                    '最終更新日チェックの操作設定処理
                    ChangeOption_(rbnMdate)
                Case "2"
                    'マニフェスト番号チェックに設定
                    rbnMno.Checked = True
                    'マニフェスト番号チェックの操作設定処理
                    ChangeOption_(rbnMno)
                Case "3"
                    'マニフェスト番号(前方一致)
                    rbnNumber.Checked = True
                    'マニフェスト番号(前方一致)の操作設定処理
                    ChangeOption_(rbnNumber)
                Case Else
                    'その他の場合は最終更新日チェックに設定
                    rbnMdate.Checked = True
                    ChangeOption_(rbnMdate)
            End Select
        Else
            '最終更新日チェックに設定
            rbnMdate.Checked = True
            ChangeOption_(rbnMdate)
        End If

        '最終更新日
        Dim sMdate As String = CSmsdb.GetRalbetoCode(1001, 3, 1) & "000000"       '最終更新日開始日付
        ' TryParse writes straight into Number through a ByRef property copy; on failure it writes
        ' 0, which sends control to the Else branch.
        Int64.TryParse(sMdate, dteMdates.Number)            '最終更新日開始日時値設定
        If dteMdates.Number > 0 Then
            ' The end picker's upper bound comes from the start value and is set before the end
            ' value, so the end value is checked against the new bound.
            dteMdatee.MaxDate = SetMaxDate_(dteMdates.Value)
            Try
                Dim endMdate As String = CSmsdb.GetRalbetoCode(1001, 3, 2) & "000000" '最終更新日終了日付
                Int64.TryParse(endMdate, dteMdatee.Number)  '最終更新日終了日時値設定
            Catch ex As Exception
                ' If assigning the stored end value raises an exception, the end is set to its
                ' upper bound.
                dteMdatee.Value = dteMdatee.MaxDate
            End Try
        Else
            ' With no stored start, the end picker's upper bound is derived from the current time
            ' instead.
            dteMdatee.MaxDate = SetMaxDate_(Now)
        End If

        '抽出項目の設定
        If CSmsdb.GetRalbetoCode(1001, 1, 1) = Now.ToString("yyyy/MM/dd") Then
            ' Same same-day rule as the extraction option; a non-numeric setting leaves iCompCode
            ' at 0.
            Integer.TryParse(CSmsdb.GetRalbetoCode(1001, 4, 1), iCompCode)
            cmbFindItem.SelectedIndex = cmbFindItem.FindString(iCompCode.ToString, -1, TargetMember.Value)
        Else
            ' On other days the find item resets to the fixed third entry.
            cmbFindItem.SelectedIndex = 2
        End If

        'マニフェスト番号
        sEdicode = CSmsdb.GetRalbetoCode(1001, 5, 1)
        If sEdicode <> "" Then
            ' The end field's MaxValue is derived from the start before the end is assigned; if
            ' reading or assigning the stored end raises an exception, the end takes MaxValue.
            numMnos.Value = CDec(CSmsdb.GetRalbetoCode(1001, 5, 1))
            numMnoe.MaxValue = SetMaxMno_(numMnos.Value)
            Try
                numMnoe.Value = CDec(CSmsdb.GetRalbetoCode(1001, 5, 2))
            Catch ex As Exception
                numMnoe.Value = numMnoe.MaxValue
            End Try
        Else
            ' No stored start: start and end both become 0 with MaxValue derived from 0.
            numMnos.Value = 0
            numMnoe.MaxValue = SetMaxMno_(numMnos.Value)
            numMnoe.Value = 0
        End If

        'マニフェスト番号数値以外
        sEdicode = CSmsdb.GetRalbetoCode(1001, 19, 1) & CSmsdb.GetRalbetoCode(1001, 19, 2)
        If sEdicode <> "" Then
            edtMnos.Text = sEdicode
        Else
            edtMnos.Text = ""
        End If

        '自動照合フラグ
        sEdicode = CSmsdb.GetRalbetoCode(1001, 17, 1)       '自動照合フラグの値を取得
        'コンボボックスのインデックス設定
        cmbAutoSh.SelectedIndex = cmbAutoSh.FindString(sEdicode, -1, TargetMember.Value)

        'メンバー初期化
        m_dtR18 = New dsSanpaiWEB.dtR18DataTable
        m_dtR02 = New dsSanpaiWEB.dtR02DataTable
        m_dtR19 = New dsSanpaiWEB.dtR19DataTable
        m_dtR04 = New dsSanpaiWEB.dtR04DataTable
        m_dtR13 = New dsSanpaiWEB.dtR13DataTable
        m_dtR05 = New dsSanpaiWEB.dtR05DataTable
        m_dtR06 = New dsSanpaiWEB.dtR06DataTable
        m_dtR08 = New dsSanpaiWEB.dtR08DataTable
        m_dtR32 = New dsSanpaiWEB.dtR32DataTable
        m_dtE01 = New dsSanpaiWEB.dtE01DataTable

        '表示区分フラグ(上書き:0/新規:1)
        cmbUpdate.SelectedIndex = 0

        '取込みボタンのFキー表示
        If m_sFunc Is Nothing Then                  'Fキーの配列が割り当てられていない場合
            ' The array holds 16 entries (indexes 0 to 15), so the FUNC_KEY set must have at most
            ' 16 keys for the loop below.
            ReDim m_sFunc(15)                       'Fキー用配列を割り当てる
        End If
        For i As Integer = 0 To funcKey.KeySets(FUNC_KEY).Count - 1
            ' Copies each function key caption so the import button's key labels can be restored
            ' later.
            m_sFunc(i) = funcKey.KeySets(FUNC_KEY).Item(i).Text     'ファンクションキー用配列に設定する
        Next

        '抽出選択項目用リストを生成
        m_dicMani.Clear()
        '"-1：絞込みマニフェスト一覧"
        m_dicMani.Add(-1, "絞込みマニフェスト一覧表")
        '"0：全てのマニフェスト一覧"
        m_dicMani.Add(0, "全てのマニフェスト一覧表")
        '"1：電子マニフェスト一覧"
        m_dicMani.Add(1, "電子マニフェスト一覧表")
        '"2：他社電子マニフェスト一覧"
        m_dicMani.Add(2, "他社電子マニフェスト一覧表")
        '"3：取込み可能マニフェスト一覧"
        m_dicMani.Add(3, "取込み可能マニフェスト一覧表")
        '"4：取込み不可マニフェスト一覧"
        m_dicMani.Add(4, "取込み不可マニフェスト一覧表")
        '"5：排出加入者名のみ一覧"
        m_dicMani.Add(5, "排出加入者名のみ一覧表")
        '"6：未更新マニフェスト一覧"
        m_dicMani.Add(6, "未更新マニフェスト一覧表")
        '"7：二次マニフェストのみ一覧"
        m_dicMani.Add(7, "二次マニフェストのみ一覧表")
        'プログレスバー更新間隔
        Int32.TryParse(GetDataKing.GetRalbetoCodeRs(1001, WebOptCodeNo.nCodeNo_No0, GetDataKing.CODERS_ITEM.nITEM_P3), m_iInterval)
        '更新間隔が0以下または30を超えた場合は30にする
        m_iInterval = If(m_iInterval <= 0 OrElse m_iInterval > 30, 30, m_iInterval)
    End Sub
#End Region

    ''' <summary>
    ''' When m_bEnv is True, all six controls are shown and the method returns. Otherwise four
    ''' visibility settings come from IsUketukeVisible_, and Label8, chkTodate and btnRadial keep
    ''' their current state.
    ''' </summary>
    Private Sub InitUkewatashi_()
        If m_bEnv Then
            Label15.Visible = True
            ' The cast reaches Visible and Enabled through the base Control type.
            CType(cmbUpdate, Control).Visible = True
            Label8.Visible = True
            chkTodate.Visible = True
            btnRadial.Visible = True
            btnUke.Visible = True
            Exit Sub
        End If

        Label15.Visible = IsUketukeVisible_()
        Label15.Enabled = True
        CType(cmbUpdate, Control).Visible = IsUketukeVisible_()
        CType(cmbUpdate, Control).Enabled = IsUketukeVisible_()
        btnUke.Visible = IsUketukeVisible_()
        ' In this branch the button starts disabled even when it is visible.
        btnUke.Enabled = False
    End Sub

    ''' <summary>
    ''' 一覧の表示項目を切り替える
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub VisibleDataGridViewColumn_(Optional oDgv As DataGridView = Nothing)
        ' Without an argument the method picks the grid from m_iDgv and calls itself once with
        ' that grid; an m_iDgv value outside the listed constants does nothing.
        If oDgv Is Nothing Then
            'DataGridViewが指定されていない場合処理を判定
            Select Case m_iDgv
                Case WEBDOWN_GRID_R02
                    Call VisibleDataGridViewColumn_(dgvManiR02)

                Case WEBDOWN_GRID_R04
                    Call VisibleDataGridViewColumn_(dgvManiR04)

                Case WEBDOWN_GRID_R05
                    Call VisibleDataGridViewColumn_(dgvManiR05)

                Case WEBDOWN_GRID_R06
                    Call VisibleDataGridViewColumn_(dgvManiR06)

                Case WEBDOWN_GRID_R08
                    Call VisibleDataGridViewColumn_(dgvManiR08)

                Case WEBDOWN_GRID_R13
                    Call VisibleDataGridViewColumn_(dgvManiR13)

                Case WEBDOWN_GRID_R18
                    Call VisibleDataGridViewColumn_(dgvManiR18)

                Case WEBDOWN_GRID_R19
                    Call VisibleDataGridViewColumn_(dgvManiR19)

                Case WEBDOWN_GRID_R32
                    Call VisibleDataGridViewColumn_(dgvManiR32)

                Case WEBDOWN_GRID_E01
                    Call VisibleDataGridViewColumn_(dgvManiE01)
            End Select
            ' Returning here keeps the stage flags below from being advanced twice, once in the
            ' recursive call and once here.
            Exit Sub
        End If

        'DataColumn
        Dim dgvc As DataGridViewColumn = Nothing
        For Each dgvc In oDgv.Columns
            ' AndAlso binds tighter than OrElse, so this reads as (R18 grid and m_bAllCol1 False)
            ' or (other grid and m_bAllCol2 False); that is the first stage, where every column is
            ' shown.
            If Not m_bAllCol1 AndAlso m_iDgv = WEBDOWN_GRID_R18 OrElse _
               Not m_bAllCol2 AndAlso m_iDgv <> WEBDOWN_GRID_R18 Then
                'すべての項目を表示
                dgvc.Visible = True
            Else
                ' Second R18 stage (m_bAllCol1 True, m_bPartCol False): only the listed key
                ' columns are shown.
                If Not m_bPartCol AndAlso m_iDgv = WEBDOWN_GRID_R18 Then
                    Select Case dgvc.Name
                        Case "MnoR18", "db_ManiKbnNameR18", "MdateR18",
                             "db_JcodeR18", "db_JnameR18", "JnameR18",
                             "db_HcodeR18", "db_HnameR18", "HnameR18",
                             "db_ScodeR18", "db_SnameR18",
                             "db_SJcodeR18", "db_SJnameR18", "SJnameR18",
                             "db_CoNameR18",
                             "db_KindCodeR18", "db_KindNameR18", "KindNameR18",
                             "db_NameCodeR18", "db_NameNameR18", "NameNameR18", "BunNameR18",
                             "QuantR18", "UnCodeR18", "db_UnNameR18",
                             "ShCodeR18", "db_ShNameR18", "ShNameR18",
                             "FgCodeR18", "db_FgNameR18", "FgNameR18",
                             "HedinoR18", "SJedinoR18"
                            'マニフェスト番号、マニフェスト区分名、マニフェスト発行・更新日
                            '事業場、加入者、運搬先、種類、品名、数量、単位
                            '管理票区分、紐付けマニフェスト番号
                            '表示
                            dgvc.Visible = True

                        Case Else
                            'その他の項目は非表示
                            dgvc.Visible = False
                    End Select
                Else
                    ' Final stage: each column's visibility comes from its Tag converted to
                    ' Boolean, so a column whose Tag is Nothing is hidden.
                    Select Case m_iDgv
                        Case WEBDOWN_GRID_R18
                            If m_bAllCol1 AndAlso m_iDgv = WEBDOWN_GRID_R18 Then
                                dgvc.Visible = dgvc.Tag
                            End If

                        Case WEBDOWN_GRID_R02, WEBDOWN_GRID_R04, WEBDOWN_GRID_R05, WEBDOWN_GRID_R06,
                             WEBDOWN_GRID_R08, WEBDOWN_GRID_R13, WEBDOWN_GRID_R19,
                             WEBDOWN_GRID_R32, WEBDOWN_GRID_E01

                            dgvc.Visible = dgvc.Tag
                    End Select
                End If
            End If
        Next dgvc

        ' Flags advance after the columns are set, so each call shows the next stage. For R18,
        ' (False,False) shows all and becomes (True,False); that shows the key columns and becomes
        ' (True,True); that applies Tag values and resets to (False,False).
        If m_iDgv = WEBDOWN_GRID_R18 Then
            '表示状態を次の段階へ切り替える
            If Not m_bAllCol1 AndAlso Not m_bPartCol Then
                m_bAllCol1 = True
            ElseIf m_bAllCol1 AndAlso Not m_bPartCol Then
                m_bPartCol = True
            Else
                m_bAllCol1 = False
                m_bPartCol = False
            End If
        Else
            ' All non-R18 grids share m_bAllCol2, so switching grids keeps the two-stage toggle's
            ' position.
            m_bAllCol2 = Not m_bAllCol2
        End If
    End Sub
#Region "管理票一覧画面の切り替え処理"

    ''' <summary>
    ''' R02一覧を最前面に持っていく
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FrontDataGridViewR02_()
        ' m_iDgv is set first so later column toggles and clears target this grid.
        m_iDgv = WEBDOWN_GRID_R02
        dgvManiR02.BringToFront()
        ' Detail rows load only when the R18 grid has a current row whose MnoR18 is nonzero; the
        ' raw cell value is passed on.
        If dgvManiR18.CurrentRow IsNot Nothing AndAlso CDec(dgvManiR18.Item("MnoR18", dgvManiR18.CurrentRow.Index).Value) <> 0 Then
            Call SetManiR02_(dgvManiR18.Item("MnoR18", dgvManiR18.CurrentRow.Index).Value)
        End If
    End Sub

    ''' <summary>
    ''' R04一覧を最前面に持っていく
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FrontDataGridViewR04_()
        m_iDgv = WEBDOWN_GRID_R04
        dgvManiR04.BringToFront()
        ' Same rule as the R02 switch: load only for a nonzero R18 current-row number.
        If dgvManiR18.CurrentRow IsNot Nothing AndAlso CDec(dgvManiR18.Item("MnoR18", dgvManiR18.CurrentRow.Index).Value) <> 0 Then
            Call SetManiR04_(dgvManiR18.Item("MnoR18", dgvManiR18.CurrentRow.Index).Value)
        End If
    End Sub

    ''' <summary>
    ''' R05一覧を最前面に持っていく
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FrontDataGridViewR05_()
        m_iDgv = WEBDOWN_GRID_R05
        dgvManiR05.BringToFront()
        ' Same rule as the R02 switch: load only for a nonzero R18 current-row number.
        If dgvManiR18.CurrentRow IsNot Nothing AndAlso CDec(dgvManiR18.Item("MnoR18", dgvManiR18.CurrentRow.Index).Value) <> 0 Then
            Call SetManiR05_(dgvManiR18.Item("MnoR18", dgvManiR18.CurrentRow.Index).Value)
        End If
    End Sub

    ''' <summary>
    ''' R06一覧を最前面に持っていく
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FrontDataGridViewR06_()
        m_iDgv = WEBDOWN_GRID_R06
        dgvManiR06.BringToFront()
        ' Same rule as the R02 switch: load only for a nonzero R18 current-row number.
        If dgvManiR18.CurrentRow IsNot Nothing AndAlso CDec(dgvManiR18.Item("MnoR18", dgvManiR18.CurrentRow.Index).Value) <> 0 Then
            Call SetManiR06_(dgvManiR18.Item("MnoR18", dgvManiR18.CurrentRow.Index).Value)
        End If
    End Sub

    ''' <summary>
    ''' R08一覧を最前面に持っていく
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FrontDataGridViewR08_()
        m_iDgv = WEBDOWN_GRID_R08
        dgvManiR08.BringToFront()
        ' Same rule as the R02 switch: load only for a nonzero R18 current-row number.
        If dgvManiR18.CurrentRow IsNot Nothing AndAlso CDec(dgvManiR18.Item("MnoR18", dgvManiR18.CurrentRow.Index).Value) <> 0 Then
            Call SetManiR08_(dgvManiR18.Item("MnoR18", dgvManiR18.CurrentRow.Index).Value)
        End If
    End Sub

    ''' <summary>
    ''' R13一覧を最前面に持っていく
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FrontDataGridViewR13_()
        m_iDgv = WEBDOWN_GRID_R13
        dgvManiR13.BringToFront()
        ' Same rule as the R02 switch: load only for a nonzero R18 current-row number.
        If dgvManiR18.CurrentRow IsNot Nothing AndAlso CDec(dgvManiR18.Item("MnoR18", dgvManiR18.CurrentRow.Index).Value) <> 0 Then
            Call SetManiR13_(dgvManiR18.Item("MnoR18", dgvManiR18.CurrentRow.Index).Value)
        End If
    End Sub

    ''' <summary>
    ''' R18一覧を最前面に持っていく
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FrontDataGridViewR18_()
        ' R18 is the grid the other switches read their number from, so nothing is loaded here.
        m_iDgv = WEBDOWN_GRID_R18
        dgvManiR18.BringToFront()
    End Sub

    ''' <summary>
    ''' R19一覧を最前面に持っていく
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FrontDataGridViewR19_()
        m_iDgv = WEBDOWN_GRID_R19
        dgvManiR19.BringToFront()
        ' Same rule as the R02 switch: load only for a nonzero R18 current-row number.
        If dgvManiR18.CurrentRow IsNot Nothing AndAlso CDec(dgvManiR18.Item("MnoR18", dgvManiR18.CurrentRow.Index).Value) <> 0 Then
            Call SetManiR19_(dgvManiR18.Item("MnoR18", dgvManiR18.CurrentRow.Index).Value)
        End If
    End Sub

    ''' <summary>
    ''' R32一覧を最前面に持っていく
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FrontDataGridViewR32_()
        m_iDgv = WEBDOWN_GRID_R32
        dgvManiR32.BringToFront()
        ' Same rule as the R02 switch: load only for a nonzero R18 current-row number.
        If dgvManiR18.CurrentRow IsNot Nothing AndAlso CDec(dgvManiR18.Item("MnoR18", dgvManiR18.CurrentRow.Index).Value) <> 0 Then
            Call SetManiR32_(dgvManiR18.Item("MnoR18", dgvManiR18.CurrentRow.Index).Value)
        End If
    End Sub

    ''' <summary>
    ''' E01一覧を最前面に持っていく
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FrontDataGridViewE01_()
        m_iDgv = WEBDOWN_GRID_E01
        dgvManiE01.BringToFront()
        ' E01 is reloaded on every switch, independent of the R18 selection.
        Call SetManiE01_()
    End Sub

#End Region

    ''' <summary>
    ''' 指定された一覧(0:すべて)をクリアする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ClearDataGridView_(iKbn As Integer)
        ' iKbn 0 clears all ten grids; a WEBDOWN_GRID_ constant clears only that grid; any other
        ' value clears none.
        If iKbn = 0 OrElse iKbn = WEBDOWN_GRID_R02 Then
            dgvManiR02.Rows.Clear()
            If dgvManiR02.SortedColumn IsNot Nothing Then
                ' Clearing rows leaves the header's sort arrow in place, so it is reset to avoid
                ' showing a stale sort on the empty grid.
                dgvManiR02.SortedColumn.HeaderCell.SortGlyphDirection = SortOrder.None
            End If
        End If

        If iKbn = 0 OrElse iKbn = WEBDOWN_GRID_R04 Then
            dgvManiR04.Rows.Clear()
            If dgvManiR04.SortedColumn IsNot Nothing Then
                dgvManiR04.SortedColumn.HeaderCell.SortGlyphDirection = SortOrder.None
            End If
        End If

        If iKbn = 0 OrElse iKbn = WEBDOWN_GRID_R05 Then
            dgvManiR05.Rows.Clear()
            If dgvManiR05.SortedColumn IsNot Nothing Then
                dgvManiR05.SortedColumn.HeaderCell.SortGlyphDirection = SortOrder.None
            End If
        End If

        If iKbn = 0 OrElse iKbn = WEBDOWN_GRID_R06 Then
            dgvManiR06.Rows.Clear()
            If dgvManiR06.SortedColumn IsNot Nothing Then
                dgvManiR06.SortedColumn.HeaderCell.SortGlyphDirection = SortOrder.None
            End If
        End If

        If iKbn = 0 OrElse iKbn = WEBDOWN_GRID_R08 Then
            dgvManiR08.Rows.Clear()
            If dgvManiR08.SortedColumn IsNot Nothing Then
                dgvManiR08.SortedColumn.HeaderCell.SortGlyphDirection = SortOrder.None
            End If
        End If

        If iKbn = 0 OrElse iKbn = WEBDOWN_GRID_R13 Then
            dgvManiR13.Rows.Clear()
            If dgvManiR13.SortedColumn IsNot Nothing Then
                dgvManiR13.SortedColumn.HeaderCell.SortGlyphDirection = SortOrder.None
            End If
        End If

        If iKbn = 0 OrElse iKbn = WEBDOWN_GRID_R18 Then
            ' Clearing R18 empties the source rows for the detail switches, which then skip
            ' loading until R18 has a current row again.
            dgvManiR18.Rows.Clear()
            If dgvManiR18.SortedColumn IsNot Nothing Then
                dgvManiR18.SortedColumn.HeaderCell.SortGlyphDirection = SortOrder.None
            End If
        End If

        If iKbn = 0 OrElse iKbn = WEBDOWN_GRID_R19 Then
            dgvManiR19.Rows.Clear()
            If dgvManiR19.SortedColumn IsNot Nothing Then
                dgvManiR19.SortedColumn.HeaderCell.SortGlyphDirection = SortOrder.None
            End If
        End If

        If iKbn = 0 OrElse iKbn = WEBDOWN_GRID_R32 Then
            dgvManiR32.Rows.Clear()
            If dgvManiR32.SortedColumn IsNot Nothing Then
                dgvManiR32.SortedColumn.HeaderCell.SortGlyphDirection = SortOrder.None
            End If
        End If

        If iKbn = 0 OrElse iKbn = WEBDOWN_GRID_E01 Then
            ' E01 follows the same clear-and-reset rule as the other grids.
            dgvManiE01.Rows.Clear()
            If dgvManiE01.SortedColumn IsNot Nothing Then
                dgvManiE01.SortedColumn.HeaderCell.SortGlyphDirection = SortOrder.None
            End If
        End If
    End Sub

End Class
