' Shows electronic-manifest notices fetched from the ASP server in a grid, and sends approval or
' denial for the rows the user selects. Load builds a Cls_WebData for the launch type, fills the
' combos, caches subscriber numbers and passwords from the m01, m03 and m06 masters into m_oDt,
' and restores the last search settings. A search writes a request file from that cache, uploads
' it, reads the reply into notice and error tables, and DoRowsAdd_ turns them into grid rows. The
' notice combo then only hides or shows rows already in the grid. Approval and denial build one
' request entry per eligible selected row and report the server's errors grouped by kind.
Imports GrapeCity.Win
Imports GrapeCity.Win.Input

Public Class frmWebNotice

#Region "　定数　"
    Private Const WEBNOTICE_MSG_TITLE As String = "ＡＳＰ通知情報"
    ''' <summary>
    ''' Passed to DoAgreTrans_ and copied into each request entry's sAgr field, and also used to
    ''' pick the success message.
    ''' </summary>
    Private Const WEBNOTICE_AGRE As String = "1"                'マニフェスト承認パラメータ
    Private Const WEBNOTICE_NEGATE As String = "2"              '     〃         否認
    ''' <summary>
    ''' Fixed margins between the form size and the grid size, used by the Resize handler.
    ''' </summary>
    Private Const WEBNOTICE_WIDTH As Integer = 37               'フォームサイズ変更時の幅
    Private Const WEBNOTICE_HEIGHT As Integer = 206             '    〃       　　高さ
    ''' <summary>
    ''' These three values tag the source master of each cached subscriber row (edi_table) and are
    ''' also matched against msdata.m_kbn to choose which manifest form a double-click opens.
    ''' </summary>
    Private Const WEBNOTICE_M01 As Integer = 1                  'm01テーブル
    Private Const WEBNOTICE_M03 As Integer = 2                  'm03テーブル
    Private Const WEBNOTICE_M06 As Integer = 3                  'm06テーブル
    ''' <summary>
    ''' Print mode handed to the print preview form by the print button.
    ''' </summary>
    Private Const WEBNOTICE_PRN_AGRE As Integer = 11            '印刷処理時パラメータ
#End Region

#Region "　Y側の変数　"
    ''' <summary>
    ''' Balloon shown by cmbCompany_Validating when typed text matches no item; its texts are set
    ''' once in SetBalloonTipInfo_.
    ''' </summary>
    Private m_comboErrInfo As New BalloonTipInfo()
    ''' <summary>
    ''' Cache of subscriber rows built by SetData_ at load, filtered by DoFindNotice_ to decide
    ''' which accounts the request covers, and cleared when the form closes.
    ''' </summary>
    Private m_oDt As dsSanpaiWEB.ti_edicodeDataTable
    ''' <summary>
    ''' Created in Load from m_iWeb, so the launch type must be set before the form is shown;
    ''' disposed in FormClosed.
    ''' </summary>
    Private m_cWeb As Cls_WebData = Nothing             'ＡＳＰ処理用クラスの変数
    Private m_iWeb As Integer = 0                       '起動区分保持用変数
    ''' <summary>
    ''' Set by the company combo handler and used as the edi_no filter on m_oDt when proxy sending
    ''' is selected; empty when no company matches.
    ''' </summary>
    Private m_sEdi As String = ""                       '選択業者の加入者番号の保持用
    ''' <summary>
    ''' Stays False while Load fills the controls so the combo, date and radio handlers ignore those
    ''' changes, and becomes True only at the end of Load.
    ''' </summary>
    Private m_bOpen As Boolean = False                  'カレンダーコントロール用
    ''' <summary>
    ''' One field per manifest kind, so at most one read-only form of each kind is open from this
    ''' screen; a new double-click closes the previous one first.
    ''' </summary>
    Private m_frmTyoku As frmMani_Tyokou = Nothing          '直行用のフォーム
    Private m_frmTumi As frmMani_Tumikae = Nothing          '積替保管用のフォーム
    Private m_frmKen As frmMani_Kensetu = Nothing           '建設混合用のフォーム
#End Region

#Region "　プロパティー　"
    ''' <summary>
    ''' Must be set before the form loads, since Load passes the value to the Cls_WebData
    ''' constructor.
    ''' </summary>
    WriteOnly Property SetWebKbn() As Integer           '起動区分設定用
        Set(ByVal value As Integer)
            m_iWeb = value
        End Set
    End Property
    WriteOnly Property SetUserID() As Integer           '操作者番号設定用
        Set(ByVal value As Integer)
            ' Writes the application-wide setting, which this form later hands on to the print,
            ' kana search and manifest forms.
            My.Settings.UserID = value
        End Set
    End Property
#End Region

#Region "　フォームイベント　"
    ''' <summary>
    ''' Child manifest forms are shown non-modally, so they may still be open when this form closes
    ''' and are disposed here if alive.
    ''' </summary>
    Private Sub frmWebNotice_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        '子フォームが開かれたままの場合は破棄する
        If Not m_frmTyoku Is Nothing Then           '子フォームのインスタンス生成されているか？
            If m_frmTyoku.IsDisposed = False Then   '子フォームが破棄されているか？
                m_frmTyoku.Dispose()
            End If
        End If
        If Not m_frmTumi Is Nothing Then
            If m_frmTumi.IsDisposed = False Then
                m_frmTumi.Dispose()
            End If
        End If
        If Not m_frmKen Is Nothing Then
            If m_frmKen.IsDisposed = False Then
                m_frmKen.Dispose()
            End If
        End If
        ' Releases the subscriber cache built at load.
        m_oDt.Clear()
        m_oDt.Dispose()

        ' Saves the window position so the Move call in Load can restore it next time.
        Dim cFrmP As New CFormPosEx
        cFrmP.Save(Me)
        m_cWeb.Dispose()
        MyBase.Dispose()
    End Sub
    ''' <summary>
    ''' The order matters: m_cWeb must exist before the title uses AspKbn, and the combo items must
    ''' exist before DoDefaultValue_ looks up the saved entries.
    ''' </summary>
    Private Sub frmWebNotice_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Keeps the control handlers inactive while defaults are being set; see the reset to True
        ' at the end.
        m_bOpen = False

        m_cWeb = New Cls_WebData(m_iWeb)            'クラスのインスタンス生成
        Me.Text &= CWebUtl.SystemTitle(m_cWeb.AspKbn)
        SetCombo_()                                 '各コンボボックスの項目設定
        SetData_()
        ' Must follow SetCombo_ because it selects items by value in combos that SetCombo_ fills.
        DoDefaultValue_()

        SetBalloonTipInfo_()

        Dim dlg As New CFormPosEx()                   '画面表示位置の調整
        ' Move returns False when no saved position can be applied, and the form is then centered
        ' instead.
        If Not dlg.Move(Me) Then                    '    〃
            dlg.CenterWindow(Me, Nothing, 0, 0)     '   〃
        End If                                      '   〃
        m_bOpen = True
    End Sub
    Private Sub frmWebNotice_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Keeps the grid at a fixed margin from the form edges; e.g. a form 800 by 600 gives a
        ' grid 763 by 394.
        dgvNotice.Width = Me.Size.Width - WEBNOTICE_WIDTH       'フォームサイズが変更された時に
        dgvNotice.Height = Me.Size.Height - WEBNOTICE_HEIGHT    'グリッドのサイズを合わせる
    End Sub
#End Region

#Region "　コントロールイベント　"
    Private Sub btnAgre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgre.Click
        Cursor.Current = Cursors.WaitCursor
        'メンテナンス中チェック
        If m_cWeb.Maintenance() = True Then
            If MessageBox.Show("" &
                              "選択中のマニフェスト全てを承認しますがよろしいですか？", WEBNOTICE_MSG_TITLE,
                                MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

            ' Acts on the selected grid rows; DoAgreTrans_ skips any row whose notice code is not
            ' one that accepts an approval answer.
            DoAgreTrans_(WEBNOTICE_AGRE)
        End If
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub btnNone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNone.Click
        Cursor.Current = Cursors.WaitCursor
        'メンテナンス中チェック
        If m_cWeb.Maintenance() = True Then
            If MessageBox.Show("" &
                              "選択中のマニフェスト全てを否認しますがよろしいですか？", WEBNOTICE_MSG_TITLE,
                                MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

            DoAgreTrans_(WEBNOTICE_NEGATE)
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Work proceeds only when Maintenance returns True.
    ''' </summary>
    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Cursor.Current = Cursors.WaitCursor
        'メンテナンス中チェック
        If m_cWeb.Maintenance() = True Then
            ' Clears the previous result first, because DoRowsAdd_ appends rows and its count
            ' covers every row in the grid.
            If dgvNotice.Rows.Count > 0 Then
                dgvNotice.Rows.Clear()
                edtCount.Text = ""
            End If
            DoFindNotice_()
        End If
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Using frm As New frmPrintPreviewSO          '事業者印刷一覧
            frm.SetWebKbn = m_iWeb                  '起動区分
            frm.SetPrint = WEBNOTICE_PRN_AGRE       '印刷処理区分
            frm.SetUserID = My.Settings.UserID      '操作者番号
            ' The grid object itself is passed, so the preview reads the rows exactly as they
            ' stand, hidden rows included.
            frm.SetDgv = dgvNotice                  'データグリッドオブジェクト受渡し
            frm.ShowDialog(Me)                      '印刷帳票フォーム起動
        End Using
    End Sub

    Private Sub btnKana_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKana.Click
        Dim iCnum As Integer = 0                         'コンボボックスのインデックス用
        Dim iRtn As DialogResult = Windows.Forms.DialogResult.None    'ダイアログからのリターン値
        Using frm As New frmSelectKana
            ' Remembers the current index so Cancel and other results can restore it.
            iCnum = cmbCompany.SelectedIndex
            frm.TypeNumber = SelectKanaTypeNum.tktTorokuImp
            frm.WebKbn = m_iWeb
            frm.SetUserID = My.Settings.UserID                  '操作者番号設定

            iRtn = frm.ShowDialog(Me)
            Select Case iRtn
                Case Windows.Forms.DialogResult.OK              'Selectキーで帰ってきた場合
                    ' The search returns a number; its text is matched exactly against the company
                    ' combo items, so a company not listed there leaves the index at -1.
                    iCnum = frm.CodeName
                    cmbCompany.SelectedIndex = cmbCompany.FindStringExact(iCnum.ToString)
                    If cmbCompany.SelectedIndex = -1 Then       '空白の業者を選んだ場合
                        MessageBox.Show("代理送信業者でないか加入者番号が未入力です。",
                                          WEBNOTICE_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub
                    End If
                Case Windows.Forms.DialogResult.Cancel          'Escapeキーで抜けた場合
                    ' With nothing selected before, the first item is selected rather than leaving
                    ' the combo empty.
                    If iCnum = -1 Then                          'コンボボックスに値が入っていなかった場合
                        cmbCompany.SelectedIndex = 0            '一番上のアイテムを選択
                    Else                                        'コンボボックスに値が入っていた場合
                        cmbCompany.SelectedIndex = iCnum        '元の場所を設定
                    End If
                    Exit Sub
                Case Else
                    cmbCompany.SelectedIndex = iCnum
            End Select
        End Using
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
#End Region

#Region "　コンボボックス設定　"
    Private Sub cmbCompany_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbCompany.KeyDown
        Select Case e.KeyCode
            ' Pressing K in the company combo opens the kana search, the same as the button.
            Case Keys.K
                btnKana.PerformClick()
        End Select
    End Sub
    Private Sub cmbCompany_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCompany.SelectedIndexChanged
        ' Ignores changes made while Load fills the combo.
        If m_bOpen = True Then
            Dim cmb As Combo = CType(sender, Combo)
            Select Case cmb.SelectedIndex
                ' Index 0 or -1 both mean no company; typed text is then matched exactly against
                ' the items before giving up.
                Case 0, -1          '空白の場合
                    ' Empty text clears the company name and the subscriber number used for proxy
                    ' sending.
                    If cmb.Text = "" Then
                        edtCompany.Text = ""
                        m_sEdi = ""
                        Exit Sub
                    End If

                    ' Text typed by hand leaves the index at -1 or 0, so it is looked up here; no
                    ' exact match clears the name and subscriber number.
                    cmb.SelectedIndex = cmb.FindStringExact(cmb.Text)
                    If cmb.SelectedIndex = -1 Then
                        edtCompany.Text = ""
                        m_sEdi = ""
                        Exit Sub
                    End If

                Case Is >= 1            '一行以上の場合
                    ' Choosing a company switches the form to proxy sending, since that is the
                    ' mode that uses m_sEdi.
                    rbnDairi.Checked = True
                    edtCompany.Text = cmb.SelectedItem.Description.ToString
                    ' The subscriber number is read from the m01 master by the item's value;
                    ' DoFindNotice_ later selects cached rows with this edi_no.
                    m_sEdi = CAsp.GetM01(CInt(cmb.SelectedItem.Value), 21)
            End Select
        End If
    End Sub
    Private Sub cmbCompany_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbCompany.Validating
        Dim cmb As Combo = CType(sender, Combo)

        ' Runs the selection handler first so typed text is resolved to an item before it is
        ' checked.
        Call cmbCompany_SelectedIndexChanged(cmb, Nothing)
        If cmb.Text <> "" Then
            ' Non-empty text that matches no item keeps focus in the combo and shows the balloon
            ' set up at load.
            If cmb.SelectedIndex = -1 Then
                TipMsg.Show(cmb, m_comboErrInfo)
                e.Cancel = True
            End If
        End If
    End Sub
    Private Sub cmbNotice_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbNotice.SelectedIndexChanged
        ' Filters rows already in the grid; no server request is made, and index -1 is skipped.
        If m_bOpen = True AndAlso cmbNotice.SelectedIndex <> -1 Then
            Me.Cursor = Cursors.WaitCursor
            DoNoticeFill_(CInt(cmbNotice.SelectedItem.Value))
            dgvNotice.Select()
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub dteFrom_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dteFrom.ValueChanged
        ' After load, picking a start date also sets the end date to the same day, giving a
        ' one-day range until the end is changed.
        If m_bOpen = True Then
            dteTo.Value = dteFrom.Value
        End If
    End Sub
#End Region

#Region "　データグリッドイベント　"
    Private Sub dgvNotice_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvNotice.CellContentClick
    End Sub
    Private Sub dgvNotice_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvNotice.DoubleClick
        ' Nothing to open when the grid is empty.
        If dgvNotice.Rows.Count = 0 Then Exit Sub

        Dim gdr As DataGridViewRow = dgvNotice.CurrentRow
        Dim dt As dsAspData.msdataDataTable = Nothing

        ' Every launch type takes the same path.
        Select Case m_iWeb
            Case Else
                Using oT As New dsAspDataTableAdapters.msdataTableAdapter()
                    ' Looks the manifest up by the number shown in the current row; no match shows
                    ' a message and opens nothing.
                    dt = oT.GetDataByMno(CDec(gdr.Cells.Item("m_no").Value))
                    If dt.Count = 0 Then
                        MessageBox.Show("該当マニフェストは存在しません", WEBNOTICE_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub
                    Else
                        ' The manifest kind decides the form: 1 opens the direct form, 2 the
                        ' transfer-and-storage form, 3 the construction mixed form; any other kind
                        ' opens nothing.
                        Select Case dt(0).m_kbn
                            Case WEBNOTICE_M01
                                ' An earlier form of the same kind is closed and disposed so only
                                ' the newest one stays open.
                                If Not m_frmTyoku Is Nothing Then           '子フォームのインスタンス生成されているか？
                                    If m_frmTyoku.IsDisposed = False Then   '子フォームが破棄されているか？
                                        m_frmTyoku.Close()
                                        m_frmTyoku.Dispose()
                                    End If
                                End If
                                m_frmTyoku = New frmMani_Tyokou
                                m_frmTyoku.SetUserID = My.Settings.UserID       '操作者番号設定
                                m_frmTyoku.SetKey_num = dt(0).key_num           'キーナンバー設定
                                m_frmTyoku.SetWebKidou = m_cWeb.AspKbn          'ＡＳＰ起動を設定
                                ' Forms opened from here are view-only.
                                m_frmTyoku.ReadOnlyX = True                     '編集不可
                                m_frmTyoku.Show()                               '直行画面表示
                                ' Select is only called when the form was not disposed while being
                                ' shown.
                                If m_frmTyoku.IsDisposed = False Then           '非表示フォームでない場合
                                    m_frmTyoku.Select()                         '前に持ってくる
                                End If
                            Case WEBNOTICE_M03
                                If Not m_frmTumi Is Nothing Then
                                    If m_frmTumi.IsDisposed = False Then
                                        m_frmTumi.Close()
                                        m_frmTumi.Dispose()
                                    End If
                                End If
                                m_frmTumi = New frmMani_Tumikae
                                m_frmTumi.SetUserID = My.Settings.UserID
                                m_frmTumi.SetKey_num = dt(0).key_num
                                m_frmTumi.SetWebKidou = m_cWeb.AspKbn
                                m_frmTumi.ReadOnlyX = True
                                m_frmTumi.Show()
                                If m_frmTumi.IsDisposed = False Then
                                    m_frmTumi.Select()
                                End If
                            Case WEBNOTICE_M06
                                If Not m_frmKen Is Nothing Then
                                    If m_frmKen.IsDisposed = False Then
                                        m_frmKen.Close()
                                        m_frmKen.Dispose()
                                    End If
                                End If
                                m_frmKen = New frmMani_Kensetu
                                m_frmKen.SetUserID = My.Settings.UserID         '操作者番号設定
                                m_frmKen.SetKey_num = dt(0).key_num             'キーナンバー設定
                                m_frmKen.SetWebKidou = m_cWeb.AspKbn            'ＡＳＰ起動を設定
                                m_frmKen.ReadOnlyX = True                       '編集不可
                                m_frmKen.Show()                                 '建設混合画面表示
                                If m_frmKen.IsDisposed = False Then             '非表示フォームでない場合
                                    m_frmKen.Select()                           '前に持ってくる
                                End If
                            Case Else
                                Exit Sub
                        End Select
                    End If
                End Using
        End Select

        ' Reached after every branch that does not exit early, releasing the manifest table.
        If Not dt Is Nothing Then dt.Dispose()                  'データテーブルに値が入っている場合

    End Sub

    Private Sub rbnJisya_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbnJisya.CheckedChanged
        If m_bOpen = True Then
            ' Switching to own-company mode resets the notice filter to the blank first item.
            cmbNotice.SelectedIndex = 0
        End If
    End Sub
#End Region

#Region "　自分で作ったサブルーチン・メソッド　"
    '**************************
    '   ＜SetBalloonTipInfo＞
    '    返し値：なし
    '    機　能：バルーンチップの設定を行う
    '**************************
    Private Sub SetBalloonTipInfo_()
        ' Called from Load; the balloon is shown by cmbCompany_Validating when typed text matches
        ' no company.
        With m_comboErrInfo                         'キャプションは絵文字を表示するため設定する
            .Caption = "不正な入力"                 'バルーンチップのタイトルを入力
            .Icon = IconType.Exclamation            '表示するアイコンを選択
            .Text = "入力されたコードはありません。"       '表示する説明文を入力
            .AutoClose = True                       '自動で閉じる
        End With
    End Sub

    Private Sub SetCombo_()
        ' Each combo starts with a blank item at index 0; the stored values 0, 1, 2 are what
        ' DoDefaultValue_ looks up and what DoFindNotice_ sends as the info setting.
        cmbInfo.Items.Clear()                                                           'クリアー
        cmbInfo.Items.Add(New ComboItem(0, Nothing, "", "", 0))                              '追加
        cmbInfo.Items.Add(New ComboItem(0, Nothing, "照会済み含む", "照会済み含む", 1))      '追加
        cmbInfo.Items.Add(New ComboItem(0, Nothing, "照会済み省く", "照会済み省く", 2))      '追加

        ' Values 1 and 2 match the NoteStat values shown as 重要 and お知らせ in DoRowsAdd_; 3 requests
        ' all notices.
        cmbKind.Items.Clear()
        cmbKind.Items.Add(New ComboItem(0, Nothing, "", "", 0))
        cmbKind.Items.Add(New ComboItem(0, Nothing, "重要通知", "重要通知", 1))               '追加
        cmbKind.Items.Add(New ComboItem(0, Nothing, "お知らせ通知", "お知らせ通知", 2))      '追加
        cmbKind.Items.Add(New ComboItem(0, Nothing, "全ての通知", "全ての通知", 3))          '追加

        ' Each item's Description holds a comma-separated list of notice codes, which
        ' DoNoticeFill_ and DoRowsAdd_ split to decide which grid rows stay visible; the blank
        ' item shows all rows.
        cmbNotice.Items.Clear()
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "", "", 0))
        ' This item lists exactly the codes that DoAgreTrans_ accepts, so selecting it shows only
        ' rows that can be approved or denied.
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "マニフェスト承認情報のみ", "110,113,118,121,203,206,303,306", 99))
        ' E.g. this item's codes "201,301" leave visible only rows whose notice code is 201 or
        ' 301.
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "予約情報登録通知", "201,301", 1))
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "マニフェスト情報登録通知", "202,302", 2))
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "マニフェスト情報修正要請通知", "203,303", 3))
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "マニフェスト情報修正完了通知", "104,204,304", 4))
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "マニフェスト情報修正要請無効通知", "105,205,305", 5))
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "マニフェスト情報取消要請通知", "206,306", 6))
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "マニフェスト情報取消要請完了通知", "107,207,307", 7))
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "マニフェスト情報取消要請無効通知", "108,208,308", 8))
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "運搬終了報告通知", "109", 9))
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "運搬終了報告修正要請通知", "110", 10))
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "運搬終了報告修正完了通知", "111,211,311", 11))
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "運搬終了報告修正要請無効通知", "112,212", 12))
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "運搬終了報告取消要請通知", "113", 13))
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "運搬終了報告取消完了通知", "114,214,314", 14))
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "運搬終了報告取消要請無効通知", "115,215", 15))
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "処分終了報告（中間）通知", "116", 16))
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "処分終了報告（最終）通知", "117", 17))
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "処分終了報告修正要請通知", "118", 18))
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "処分終了報告修正完了通知", "119,219,319", 19))
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "処分終了報告修正要請無効通知", "120,320", 20))
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "処分終了報告取消要請通知", "121", 21))
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "処分終了報告取消完了通知", "122,222,322", 22))
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "処分終了報告取消要請無効通知", "123,323", 23))
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "最終処分終了報告通知", "124", 24))
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "最終処分終了報告取消完了通知", "125,325", 25))
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "運搬終了報告確認期限切れ通知", "126,226", 26))
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "運搬終了報告確認期限切れ間近通知", "127,227", 27))
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "処分終了報告確認期限切れ通知", "128,328", 28))
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "処分終了報告確認期限切れ間近通知", "129,329", 29))
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "最終処分終了報告確認期限切れ通知", "130,330", 30))
        cmbNotice.Items.Add(New ComboItem(0, Nothing, "最終処分終了報告確認期限切れ間近通知", "131,331", 31))

        ' Company items come from the m01 master; their value is the key used by CAsp.GetM01 in
        ' the selection handler.
        CCmbAsp.m01Ex(cmbCompany)                   'cmbCompany 設定 
    End Sub
    ''' <summary>
    ''' Builds the subscriber cache from the three masters; DoFindNotice_ filters it to choose which
    ''' accounts to query.
    ''' </summary>
    Private Sub SetData_()
        Dim oT1 As New dsAspDataTableAdapters.m01TableAdapter
        Dim oT2 As New dsAspDataTableAdapters.m03TableAdapter
        Dim oT3 As New dsAspDataTableAdapters.m06TableAdapter

        Dim dt1 As dsAspData.m01DataTable = Nothing, _
            dt2 As dsAspData.m03DataTable = Nothing, _
            dt3 As dsAspData.m06DataTable = Nothing
        Dim dr As dsSanpaiWEB.ti_edicodeRow = Nothing

        ' A fresh table each load, so the cache reflects the masters at the time the form opened.
        m_oDt = New dsSanpaiWEB.ti_edicodeDataTable
        m_oDt.Clear()

        dt1 = oT1.GetData()
        For Each r As dsAspData.m01Row In dt1
            ' Only rows with both a subscriber number and a password that are non-null and not
            ' blank are cached, so masters without either are never queried.
            If r.IsEDI_NONull = False AndAlso r.EDI_NO.Trim <> "" AndAlso
               r.IsEDI_PASSNull = False AndAlso r.EDI_PASS.Trim <> "" Then
                dr = m_oDt.Newti_edicodeRow
                dr.edi_no = r.EDI_NO
                dr.edi_pass = r.EDI_PASS
                dr.edi_kana = r.kana
                dr.edi_name = r.name
                ' edi_code1 holds the master's own code, which the own-company filter in
                ' DoFindNotice_ compares against the company settings.
                dr.edi_code1 = r.h_code
                ' Only m06 rows carry a second code; the other masters store 0 so sorting on
                ' edi_code2 still works.
                dr.edi_code2 = 0
                ' Tags the source master; the own-company filter pairs this value with edi_code1.
                dr.edi_table = WEBNOTICE_M01
                dr.u_date = Now
                dr.u_tanto = My.Settings.UserID
                m_oDt.Rows.Add(dr)
            End If
        Next
        dt2 = oT2.GetData()
        For Each r As dsAspData.m03Row In dt2
            If r.IsEDI_NONull = False AndAlso r.EDI_NO.Trim <> "" AndAlso
               r.IsEDI_PASSNull = False AndAlso r.EDI_PASS.Trim <> "" Then
                dr = m_oDt.Newti_edicodeRow
                dr.edi_no = r.EDI_NO
                dr.edi_pass = r.EDI_PASS
                dr.edi_kana = r.kana
                dr.edi_name = r.name
                dr.edi_code1 = r.t_code
                dr.edi_code2 = 0
                dr.edi_table = WEBNOTICE_M03
                dr.u_date = Now
                dr.u_tanto = My.Settings.UserID
                m_oDt.Rows.Add(dr)
            End If
        Next
        dt3 = oT3.GetData()
        For Each r As dsAspData.m06Row In dt3
            If r.IsEDI_NONull = False AndAlso r.EDI_NO.Trim <> "" AndAlso
               r.IsEDI_PASSNull = False AndAlso r.EDI_PASS.Trim <> "" Then
                dr = m_oDt.Newti_edicodeRow
                dr.edi_no = r.EDI_NO
                dr.edi_pass = r.EDI_PASS
                dr.edi_kana = r.kana
                dr.edi_name = r.name
                ' m06 rows keep both codes, since edi_code1 alone is shared by several rows of the
                ' same master.
                dr.edi_code1 = r.s_code
                dr.edi_code2 = r.j_code
                dr.edi_table = WEBNOTICE_M06
                dr.u_date = Now
                dr.u_tanto = My.Settings.UserID
                m_oDt.Rows.Add(dr)
            End If
        Next

        ' The master tables are only needed while copying and are released here together with
        ' their adapters.
        If Not dt1 Is Nothing Then dt1.Dispose()              'テーブル有りなら破棄
        If Not dt2 Is Nothing Then dt2.Dispose()
        If Not dt3 Is Nothing Then dt3.Dispose()

        oT1.Dispose()
        oT2.Dispose()
        oT3.Dispose()
    End Sub
    Private Sub DoDefaultValue_()
        Dim sTmp As String = ""

        ' The item values were saved, so they are looked up by value. When the saved value is not
        ' found the index is -1 and DoInputCheck_ asks the user to choose.
        cmbInfo.SelectedIndex = cmbInfo.FindString(CSmsdb.GetRalbetoCode(1001, 6, 1), -1, TargetMember.Value)
        cmbKind.SelectedIndex = cmbKind.FindString(CSmsdb.GetRalbetoCode(1001, 7, 1), -1, TargetMember.Value)
        ' Setting 8 holds the start date in its first value and the end date in its second, as
        ' saved by DoFindNotice_; an empty value leaves the date control as it is.
        sTmp = CSmsdb.GetRalbetoCode(1001, 8, 1)
        If sTmp <> "" Then dteFrom.Value = DateTimeEx.Parse(sTmp)
        sTmp = CSmsdb.GetRalbetoCode(1001, 8, 2)
        If sTmp <> "" Then dteTo.Value = DateTimeEx.Parse(CSmsdb.GetRalbetoCode(1001, 8, 2))
    End Sub

    ''' <summary>
    ''' Nothing is sent unless DoInputCheck_ passes.
    ''' </summary>
    Private Sub DoFindNotice_()
        If DoInputCheck_() = True Then                                  '入力チェック
            ' The request and reply file names come as a pair; the reply name is derived from the
            ' request name.
            Dim sUp As String = m_cWeb.GetUpFile                        '送信用ファイル名の取得
            Dim sDw As String = m_cWeb.GetDwFile(sUp)                   '受信用ファイル名の取得
            Dim sInfo As String = cmbInfo.SelectedItem.Value.ToString            '通知情報の設定
            Dim sKind As String = cmbKind.SelectedItem.Value.ToString            '通知種別の設定
            ' Dates are sent as yyyyMMdd but saved as yyyy/MM/dd in the settings.
            Dim sFrom As String = dteFrom.Value.ToString("yyyyMMdd")    '通知日開始日付の設定
            Dim sTo As String = dteTo.Value.ToString("yyyyMMdd")        '　　　〃　　終了日付の設定
            Dim sSpl1() As String = Nothing                             '配列用
            Dim sSpl2() As String = Nothing
            Dim sSpl3() As String = Nothing
            Dim sWhe As String = ""                                     'Where条件
            Dim sSort As String = ""                                    'ソート条件
            Dim sMsg As String = ""                                     'エラーメッセージ用
            Dim OkFlg As Boolean = False
            Dim dtNote As New dsSanpaiWEB.dtNoticeDataTable             'データテーブルの定義
            Dim dtErr As New dsSanpaiWEB.dtE01DataTable                 'エラーデータテーブル用
            Dim DrX() As DataRow = Nothing

            '********************************
            '   通信混雑状況の確認
            '********************************
            Dim SendMsg As String = "ralbeto_id=" & m_cWeb.Get_RalbetoID & "&busy=1"
            Dim RVal As String = ""
            Dim horg() As String = Nothing
            Dim iBusy As Integer = 0
            ' The reply is read as comma-separated fields and the third is a busy level; e.g. a
            ' reply whose third field is 12 is above 10, so the search stops with the busy
            ' message. A reply with fewer than three fields or a non-numeric third field lets the
            ' search go on.
            m_cWeb.DirectPhpOpen(m_cWeb.GetAspServer & "/ElbezoCheck.php", SendMsg, RVal)
            horg = RVal.Split(",")
            If horg.GetLength(0) > 2 AndAlso Integer.TryParse(horg(2), iBusy) AndAlso iBusy > 10 Then
                sMsg = "現在ＪＷＮＥＴと通信が込合っています。" & vbCrLf
                sMsg += "時間をおいてやり直してください。" & vbCrLf

                MessageBox.Show(sMsg, WEBNOTICE_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                ' The radio buttons decide which cached subscribers the request covers; with
                ' neither checked the method ends without sending.
                If rbnDairi.Checked = True Then
                    '*******************
                    '   代理送信処理
                    '*******************
                    DrX = m_oDt.Select("edi_no = '" & m_sEdi & "'")         '加入者番号をもとにキーデータを作成
                    ' Only the cached rows for the subscriber chosen in the company combo go into
                    ' the request.
                    OkFlg = m_cWeb.WriteJwnetInfo(sUp, DrX, sInfo, sKind, sFrom, sTo)
                ElseIf rbnJisya.Checked = True Then
                    '*****************
                    '   自社処理
                    '*****************
                    sSpl1 = CAsp.GetCnkaisya(1, 7).Split(",")             '会社区分ごとの値を配列に格納
                    sSpl2 = CAsp.GetCnkaisya(1, 8).Split(",")
                    sSpl3 = CAsp.GetCnkaisya(1, 9).Split(",")
                    sWhe = ""
                    ' Only codes greater than zero add a condition, so zero marks an unused slot.
                    If CInt(sSpl1(0)) > 0 Then                              '0より大きい場合は条件に追加
                        sWhe &= "(edi_table = " & WEBNOTICE_M01 & " AND edi_code1 = " & sSpl1(0) & ") OR "
                    End If
                    If CInt(sSpl1(1)) > 0 Then
                        sWhe &= "(edi_table = " & WEBNOTICE_M01 & " AND edi_code1 = " & sSpl1(1) & ") OR "
                    End If
                    If CInt(sSpl2(0)) > 0 Then
                        sWhe &= "(edi_table = " & WEBNOTICE_M03 & " AND edi_code1 = " & sSpl2(0) & ") OR "
                    End If
                    If CInt(sSpl2(1)) > 0 Then
                        sWhe &= "(edi_table = " & WEBNOTICE_M03 & " AND edi_code1 = " & sSpl2(1) & ") OR "
                    End If
                    If CInt(sSpl2(2)) > 0 Then
                        sWhe &= "(edi_table = " & WEBNOTICE_M03 & " AND edi_code1 = " & sSpl2(2) & ") OR "
                    End If
                    If CInt(sSpl3(0)) > 0 Then
                        sWhe &= "(edi_table = " & WEBNOTICE_M06 & " AND edi_code1 = " & sSpl3(0) & ") OR "
                    End If
                    If CInt(sSpl3(1)) > 0 Then
                        sWhe &= "(edi_table = " & WEBNOTICE_M06 & " AND edi_code1 = " & sSpl3(1) & ") OR "
                    End If
                    If CInt(sSpl3(2)) > 0 Then
                        sWhe &= "(edi_table = " & WEBNOTICE_M06 & " AND edi_code1 = " & sSpl3(2) & ") OR "
                    End If
                    ' Drops the trailing " OR "; e.g. only a first m01 code of 5 gives "(edi_table
                    ' = 1 AND edi_code1 = 5)". If every code is zero the filter stays empty and
                    ' Select returns all cached rows.
                    If sWhe.Length > 0 Then
                        sWhe = sWhe.Substring(0, sWhe.Length - 4)
                    End If

                    ' The request lists accounts grouped by master and then by code.
                    sSort = "edi_table ASC, edi_code1 ASC, edi_code2 ASC, edi_no ASC"
                    DrX = m_oDt.Select(sWhe, sSort)                         'Where条件とソート条件を設定してキーデータを作成
                    OkFlg = m_cWeb.WriteJwnetInfo(sUp, DrX, sInfo, sKind, sFrom, sTo)
                Else
                    Exit Sub
                End If

                ' WriteJwnetInfo returning False means the request file could not be built from
                ' the selected rows, and nothing is sent.
                If OkFlg = False Then                                       'データが書き込めなかった場合
                    MessageBox.Show("送信できないデータが含まれます。", WEBNOTICE_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
                '正常に書き込み出来た場合
                m_cWeb.Edi_UpLoad(sUp, sDw, True)                           'データ送受信(通常の通信)
                ' The reply is split into notice rows and error rows; the two other tables are not
                ' needed for this request.
                m_cWeb.ReadJwnetFile(sDw, dtNote, Nothing, Nothing, dtErr)  '接続ファイル読込み
                DoRowsAdd_(dtNote, dtErr, sMsg)                             '業者別にレコードを追加していく
                ' DoRowsAdd_ fills sMsg with error codes; the search settings are saved only when
                ' it stays empty, so a failed search does not replace the restored defaults.
                If sMsg <> "" Then                                          'エラーメッセージがある場合
                    MessageBox.Show(sMsg, WEBNOTICE_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Stop)
                Else
                    CSmsdb.SetRalbetoCode(1001, 6, cmbInfo.SelectedItem.Value.ToString, "", My.Settings.UserID, "＝＝＝ 照会通知情報 ＝＝＝")
                    CSmsdb.SetRalbetoCode(1001, 7, cmbKind.SelectedItem.Value.ToString, "", My.Settings.UserID, "＝＝＝ 通知情報ステータス ＝＝＝")
                    CSmsdb.SetRalbetoCode(1001, 8, dteFrom.Value.ToString("yyyy/MM/dd"), dteTo.Value.ToString("yyyy/MM/dd"), My.Settings.UserID, "＝＝＝ 通知日範囲 ＝＝＝")
                End If
            End If
            ' Reached after the busy message or after the results are handled, removing both work
            ' files.
            If System.IO.File.Exists(sUp) = True Then               '送信ファイルがあれば
                System.IO.File.Delete(sUp)                          'ファイル削除
            End If
            If System.IO.File.Exists(sDw) = True Then               '受信ファイルがあれば
                System.IO.File.Delete(sDw)                          'ファイル削除
            End If
            dtNote.Dispose()                                        'データテーブルの開放
            dtErr.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Appends one grid row per notice and applies the current notice filter as rows are added;
    ''' error codes are returned through sMsg.
    ''' </summary>
    Private Sub DoRowsAdd_(ByVal dtNote As dsSanpaiWEB.dtNoticeDataTable,
                           ByVal dtErr As dsSanpaiWEB.dtE01DataTable,
                           ByRef sMsg As String)

        Dim DrX() As DataRow = Nothing
        Dim dgvRo As DataGridViewRow = Nothing
        Dim ErrFlg As Boolean = False
        Dim sTemp() As String = Nothing
        Dim Trow As Integer = 0
        Dim Vrow As Integer = 0
        Dim sCode As String = ""

        '**************************************
        '   通知情報の部分を選択した場合
        '**************************************
        If cmbNotice.SelectedIndex > 0 Then
            sTemp = cmbNotice.SelectedItem.Description.ToString.Split(",")
        End If

        For Each dr As dsSanpaiWEB.dtNoticeRow In dtNote
            ' Errors for a notice are the dtE01 rows whose KeyNum equals that notice's AutoNum.
            DrX = dtErr.Select("KeyNum = " & dr.AutoNum, "KeyNum ASC, AutoNum ASC")         'キーデータ
            If DrX.GetLength(0) > 0 Then                                                    'エラーがあった場合
                For i As Integer = 0 To DrX.GetLength(0) - 1
                    sCode = DrX(i).Item("ErrCode").ToString
                    Select Case sCode
                        ' This error code is ignored and the notice is still shown.
                        Case "EB50005"      'スペースは表示
                        Case Else           'それ以外はエラー
                            ErrFlg = True
                            If sMsg <> "" Then sMsg &= vbCrLf
                            sMsg &= DrX(i).Item("ErrCode").ToString
                    End Select
                Next

                ' Any other error stops the loop before this notice is added; rows added earlier
                ' stay in the grid.
                If ErrFlg Then Exit For                 'エラーがあれば追加を中止
            End If

            dgvNotice.Rows.Add()                        'データグリッドに行追加
            Trow = dgvNotice.Rows.Count - 1             'カウンタをセット
            dgvRo = dgvNotice.Rows(Trow)                'その行を取得

            If Not sTemp Is Nothing Then                                                        '通知情報がある場合
                ' E.g. with filter codes "202,302", a notice with code 302 is visible and one with
                ' 201 is hidden.
                dgvRo.Visible = Array.IndexOf(sTemp, dr.NoteCd.ToString) > -1                   '一致するものを表示
            End If
            If dgvRo.Visible Then Vrow += 1

            dgvRo.Cells.Item("NoteNo").Value = dr.NoteNo            '通知番号
            dgvRo.Cells.Item("NoteCd").Value = dr.NoteCd            '通知コード
            dgvRo.Cells.Item("NoteStat").Value = dr.NoteStat        ' ステータス
            ' The hundreds digit of the notice code picks the master used to look up the company
            ' name and password: 100s from m01, 200s from m03, 300s from m06; any other code
            ' leaves both blank.
            Select Case dr.NoteCd                                   '通知コード
                Case 100 To 199
                    dgvRo.Cells.Item("Address").Value = "排出事業者"                                    '通知宛先
                    dgvRo.Cells.Item("company").Value = CAsp.GetM01EdiToData(dr.EdiNo, 2)               '通知事業者
                    ' The password stored here is what DoAgreTrans_ later reads from the row to
                    ' build its request.
                    dgvRo.Cells.Item("EdiPass").Value = CAsp.GetM01EdiToData(dr.EdiNo, 22)              '加入者パスワード
                Case 200 To 299
                    dgvRo.Cells.Item("Address").Value = "運搬受託者"
                    dgvRo.Cells.Item("company").Value = CAsp.GetM03EdiToData(dr.EdiNo, 2)
                    dgvRo.Cells.Item("EdiPass").Value = CAsp.GetM03EdiToData(dr.EdiNo, 22)
                Case 300 To 399
                    dgvRo.Cells.Item("Address").Value = "処分受託者"
                    dgvRo.Cells.Item("company").Value = CAsp.GetM06EdiToData(dr.EdiNo, 2)
                    dgvRo.Cells.Item("EdiPass").Value = CAsp.GetM06EdiToData(dr.EdiNo, 22)
                Case Else
                    dgvRo.Cells.Item("Address").Value = ""
                    dgvRo.Cells.Item("company").Value = ""
                    dgvRo.Cells.Item("EdiPass").Value = ""
            End Select
            dgvRo.Cells.Item("m_no").Value = dr.m_no                'マニフェスト番号
            dgvRo.Cells.Item("m_date").Value = dr.m_date            '  〃     交付日
            dgvRo.Cells.Item("j_name").Value = dr.j_name            '排出事業場名
            dgvRo.Cells.Item("CloseDate").Value = dr.CloseDate      '　　　　終了日
            dgvRo.Cells.Item("KukanNo").Value = dr.KukanNo          '      区間番号
            dgvRo.Cells.Item("NoteDate").Value = dr.NoteDate        '       通知日
            dgvRo.Cells.Item("LayoutNo").Value = dr.LayoutNo
            dgvRo.Cells.Item("FuncNo").Value = dr.FuncNo
            dgvRo.Cells.Item("NoteTime").Value = dr.NoteTime
            dgvRo.Cells.Item("Connect1").Value = dr.Connect1
            dgvRo.Cells.Item("Connect2").Value = dr.Connect2
            dgvRo.Cells.Item("Connect3").Value = dr.Connect3
            dgvRo.Cells.Item("memo").Value = dr.memo                '備考
            dgvRo.Cells.Item("ErrCnt").Value = dr.ErrCnt            'エラー数
            dgvRo.Cells.Item("EdiNo").Value = dr.EdiNo              '加入者番号
            ' Notice names are fixed texts by code; codes not listed get an empty name.
            Select Case dr.NoteCd
                Case 104, 204, 304
                    dgvRo.Cells.Item("NoteNm").Value = "マニフェスト情報修正完了通知"
                Case 105, 205, 305
                    dgvRo.Cells.Item("NoteNm").Value = "マニフェスト情報修正要請無効通知"
                Case 107, 207, 307
                    dgvRo.Cells.Item("NoteNm").Value = "マニフェスト情報取消完了通知"
                Case 108, 208, 308
                    dgvRo.Cells.Item("NoteNm").Value = "マニフェスト情報取消要請無効通知"
                Case 109
                    dgvRo.Cells.Item("NoteNm").Value = "運搬終了報告通知"
                Case 110
                    dgvRo.Cells.Item("NoteNm").Value = "運搬終了報告修正要請通知"
                Case 111, 211, 311
                    dgvRo.Cells.Item("NoteNm").Value = "運搬終了報告修正完了通知"
                Case 112, 212
                    dgvRo.Cells.Item("NoteNm").Value = "運搬終了報告修正要請無効通知"
                Case 113
                    dgvRo.Cells.Item("NoteNm").Value = "運搬終了報告取消要請通知"
                Case 114, 214, 314
                    dgvRo.Cells.Item("NoteNm").Value = "運搬終了報告取消完了通知"
                Case 115, 215
                    dgvRo.Cells.Item("NoteNm").Value = "運搬終了報告取消要請無効通知"
                Case 116
                    dgvRo.Cells.Item("NoteNm").Value = "処分終了報告（中間）通知"
                Case 117
                    dgvRo.Cells.Item("NoteNm").Value = "処分終了報告（最終）通知"
                Case 118
                    dgvRo.Cells.Item("NoteNm").Value = "処分終了報告修正要請通知"
                Case 119, 219, 319
                    dgvRo.Cells.Item("NoteNm").Value = "処分終了報告修正完了通知"
                Case 120, 320
                    dgvRo.Cells.Item("NoteNm").Value = "処分終了報告修正要請無効通知"
                Case 121
                    dgvRo.Cells.Item("NoteNm").Value = "処分終了報告取消要請通知"
                Case 122, 222, 322
                    dgvRo.Cells.Item("NoteNm").Value = "処分終了報告取消完了通知"
                Case 123, 323
                    dgvRo.Cells.Item("NoteNm").Value = "処分終了報告取消要請無効通知"
                Case 124
                    dgvRo.Cells.Item("NoteNm").Value = "最終処分終了報告通知"
                Case 125, 325
                    dgvRo.Cells.Item("NoteNm").Value = "最終処分終了報告取消完了通知"
                Case 126, 226
                    dgvRo.Cells.Item("NoteNm").Value = "運搬終了報告確認期限切れ通知"
                Case 127, 227
                    dgvRo.Cells.Item("NoteNm").Value = "運搬終了報告確認期限切れ間近通知"
                Case 128, 328
                    dgvRo.Cells.Item("NoteNm").Value = "処分終了報告確認期限切れ通知"
                Case 129, 329
                    dgvRo.Cells.Item("NoteNm").Value = "処分終了報告確認期限切れ間近通知"
                Case 130, 330
                    dgvRo.Cells.Item("NoteNm").Value = "最終処分終了報告確認期限切れ通知"
                Case 131, 331
                    dgvRo.Cells.Item("NoteNm").Value = "最終処分終了報告確認期限切れ間近通知"
                Case 201, 301
                    dgvRo.Cells.Item("NoteNm").Value = "予約情報登録"
                Case 202, 302
                    dgvRo.Cells.Item("NoteNm").Value = "マニフェスト情報登録通知"
                Case 203, 303
                    dgvRo.Cells.Item("NoteNm").Value = "マニフェスト情報修正要請通知"
                Case 206, 306
                    dgvRo.Cells.Item("NoteNm").Value = "マニフェスト情報取消要請通知"
                Case Else
                    dgvRo.Cells.Item("NoteNm").Value = ""

            End Select
            ' 1 and 2 match the values of the notice kind combo.
            Select Case dr.NoteStat
                Case 1
                    dgvRo.Cells.Item("StatNm").Value = "重要"           '重要
                Case 2
                    dgvRo.Cells.Item("StatNm").Value = "お知らせ"       'お知らせ
                Case Else
                    dgvRo.Cells.Item("StatNm").Value = ""
            End Select
        Next

        ' Shows visible rows against all rows; e.g. 3 of 5 rows matching the filter gives "3 / 5".
        edtCount.Text = Vrow.ToString & " / " & dgvNotice.Rows.Count.ToString   '表示数

    End Sub
    ''' <summary>
    ''' Checks run in order and stop at the first failure, which shows a message and moves focus to
    ''' that control.
    ''' </summary>
    Private Function DoInputCheck_() As Boolean
        DoInputCheck_ = False
        If cmbInfo.SelectedIndex = -1 Then                                      '通知情報
            MessageBox.Show("通知情報が未入力です。", WEBNOTICE_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)
            cmbInfo.Select()
        ElseIf cmbKind.SelectedIndex = -1 Then                                  '通知種別
            MessageBox.Show("通知種別が未入力です。", WEBNOTICE_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)
            cmbKind.Select()
        ElseIf CSmsdb.IsDateEx(dteFrom.Text) = False Then                       '通知日（から）
            MessageBox.Show("通知日（から）が未入力です。", WEBNOTICE_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)
            dteFrom.Select()
        ElseIf CSmsdb.IsDateEx(dteTo.Text) = False Then                         '通知日（まで）
            MessageBox.Show("通知日（まで）が未入力です。", WEBNOTICE_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)
            dteTo.Select()
        ElseIf rbnDairi.Checked = True AndAlso cmbCompany.SelectedIndex < 1 Then
            MessageBox.Show("ＪＷＮＥＴ加入者が未入力です。", WEBNOTICE_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)
            cmbCompany.Select()
        Else
            DoInputCheck_ = True
        End If
    End Function
    ''' <summary>
    ''' Re-filters rows already in the grid by the selected notice item's code list; the blank item
    ''' makes every row visible again.
    ''' </summary>
    Private Sub DoNoticeFill_(ByVal iVal As Integer)
        Dim gdbr As DataGridViewRow = Nothing
        Dim sTemp() As String = Nothing
        Dim Vrow As Integer = 0

        '**************************************
        '   通知情報の部分を選択した場合
        '**************************************
        If cmbNotice.SelectedIndex > 0 Then
            sTemp = cmbNotice.SelectedItem.Description.ToString.Split(",")
        End If
        For Each gdbr In dgvNotice.Rows
            If Not sTemp Is Nothing Then                                                        '通知情報がある場合
                ' The cell's code is compared as text against the split list, so the code list
                ' entries must match the shown code exactly.
                gdbr.Visible = Array.IndexOf(sTemp, gdbr.Cells.Item("NoteCd").Value.ToString) > -1                   '一致するものを表示
            Else
                gdbr.Visible = True
            End If
            If gdbr.Visible Then Vrow += 1
        Next

        ' Same "visible / total" count as DoRowsAdd_ writes.
        edtCount.Text = Vrow.ToString & " / " & dgvNotice.Rows.Count.ToString   '表示数

    End Sub

    ''' <summary>
    ''' Sends one approval or denial, given by sKbn, for each selected row whose notice code accepts
    ''' an answer, then reports the server's errors.
    ''' </summary>
    Private Sub DoAgreTrans_(ByVal sKbn As String)
        Dim gdr As DataGridViewRow = Nothing
        Dim Jagre() As CWebUtl.JwnetAgre = Nothing
        Dim sUp As String = ""                  '送信用ファイル名
        Dim sDw As String = ""                  '受信用ファイル名
        Dim dtAgre As dsSanpaiWEB.dtAgreDataTable = Nothing         '確認応答タイプのデータテーブル
        Dim drAgre As dsSanpaiWEB.dtAgreRow = Nothing
        Dim dtErr As dsSanpaiWEB.dtE01DataTable = Nothing           'エラーデータテーブル
        Dim drErr As dsSanpaiWEB.dtE01Row = Nothing
        Dim sMsgO As String = ""
        Dim sHead As String = ""
        Dim sEdi As String = ""
        Dim sNo As String = ""
        Dim sMsgN As String = ""
        Dim sNHead As String = ""
        Dim sNEdi As String = ""
        Dim sNNo As String = ""

        ' With an empty grid nothing is sent, and the cursor is left as it was.
        If dgvNotice.Rows.Count = 0 Then Exit Sub           'データがなければ終了

        Me.Cursor = Cursors.WaitCursor
        gdr = Nothing
        Dim iWork As Integer = 0

        ' Every launch type takes the same path.
        Select Case m_iWeb
            Case Else

                For Each gdr In dgvNotice.SelectedRows
                    Select Case CInt(gdr.Cells.Item("NoteCd").Value)                    '通知コードにより判断
                        ' Only these codes accept an answer; e.g. selecting rows with codes 110,
                        ' 202 and 303 builds two entries, and the 202 row is skipped.
                        Case 110, 113, 118, 121, 203, 206, 303, 306
                            If Jagre Is Nothing Then
                                ReDim Jagre(0)
                            Else
                                ' Grows the array by one while keeping earlier entries, so entries
                                ' stay in selection order.
                                ReDim Preserve Jagre(Jagre.GetLength(0))
                            End If
                            iWork = Jagre.GetLength(0) - 1
                            Jagre(iWork).sEdi = gdr.Cells.Item("EdiNo").Value.ToString          '加入者番号
                            Jagre(iWork).sPas = gdr.Cells.Item("EdiPass").Value.ToString        '加入者パスワード
                            Jagre(iWork).sLno = "D15"
                            Jagre(iWork).sMno = gdr.Cells.Item("m_no").Value.ToString
                            Jagre(iWork).sAgr = sKbn
                            ' The code decides the function number, and only the 203 and 206 codes
                            ' carry the section number from the row.
                            Select Case CInt(gdr.Cells.Item("NoteCd").Value)
                                Case 110, 113, 118, 121
                                    Jagre(iWork).sFno = "1200"                          '運搬対象
                                    Jagre(iWork).sKno = ""
                                Case 203, 206
                                    Jagre(iWork).sFno = "0701"                          '修正取消し対象
                                    Jagre(iWork).sKno = gdr.Cells.Item("KukanNo").Value.ToString
                                Case 303, 306
                                    Jagre(iWork).sFno = "0702"                          '処分対象
                                    Jagre(iWork).sKno = ""
                            End Select
                    End Select
                Next
        End Select

        sUp = m_cWeb.GetUpFile
        sDw = m_cWeb.GetDwFile(sUp)
        ' With no eligible rows nothing is sent; only the work files are checked and removed.
        If Jagre Is Nothing = False AndAlso Jagre.GetLength(0) > 0 Then
            dtAgre = New dsSanpaiWEB.dtAgreDataTable
            dtErr = New dsSanpaiWEB.dtE01DataTable
            sMsgO = ""
            ' Two sets of message lines are kept: one for rows the server says were already
            ' answered, one for other failures.
            sHead = "マニフェスト番号："
            sEdi = "加入者番号："
            sNo = "通知番号："
            sMsgN = ""
            sNHead = "マニフェスト番号："
            sNEdi = "加入者番号："
            sNNo = "通知番号："

            ' If the request file cannot be written, sending is skipped and only the file cleanup
            ' runs.
            If m_cWeb.WriteJwnetAgre(sUp, Jagre) = False Then GoTo DeleteFiles
            m_cWeb.Edi_UpLoad(sUp, sDw, True)
            ' The reply fills the answer table and the error table; the notice table is not needed
            ' here.
            m_cWeb.ReadJwnetFile(sDw, Nothing, Nothing, dtAgre, dtErr)
            If dtErr.Rows.Count > 0 Then
                For Each drErr In dtErr
                    Select Case drErr.ErrCode
                        Case "EB07022"  'すでに承認されています
                            ' Each error row is tied to its request row through KeyNum, which
                            ' matches the answer table's AutoNum, to get the manifest and
                            ' subscriber numbers.
                            drAgre = dtAgre.FindByAutoNum(drErr.KeyNum)
                            sMsgO = "該当マニフェストは、すでに承認または否認が行われています" & vbCrLf & vbCrLf
                            sHead &= drAgre.m_no & " "
                            sEdi &= drAgre.EdiNo & " "
                            ' The third line of each message lists the error codes, in the same
                            ' order as the manifest numbers.
                            sNo &= drErr.ErrCode & " "
                        Case Else                                       '承認に失敗しました
                            drAgre = dtAgre.FindByAutoNum(drErr.KeyNum)
                            sMsgN = "承認または否認に失敗しました" & vbCrLf & vbCrLf
                            sNHead &= drAgre.m_no & " "
                            sNEdi &= drAgre.EdiNo & " "
                            sNNo &= drErr.ErrCode & " "
                    End Select
                Next
                ' Either message, both or neither can appear, depending on which kinds of error
                ' came back.
                If sMsgO <> "" Then
                    sMsgO &= sHead & vbCrLf
                    sMsgO &= sEdi & vbCrLf
                    sMsgO &= sNo
                    MessageBox.Show(sMsgO, WEBNOTICE_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                End If
                If sMsgN <> "" Then
                    sMsgN &= sNHead & vbCrLf
                    sMsgN &= sNEdi & vbCrLf
                    sMsgN &= sNNo
                    MessageBox.Show(sMsgN, WEBNOTICE_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If

            Else
                ' A success message is shown only when the reply contains no error rows.
                If sKbn = WEBNOTICE_AGRE Then
                    MessageBox.Show("承認しました", WEBNOTICE_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)
                ElseIf sKbn = WEBNOTICE_NEGATE Then
                    MessageBox.Show("否認しました", WEBNOTICE_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
            dtAgre.Dispose()
            dtErr.Dispose()
        End If
' Both work files are removed whether or not the request was sent.
DeleteFiles:
        If System.IO.File.Exists(sUp) Then
            System.IO.File.Delete(sUp)
        End If
        If System.IO.File.Exists(sDw) Then
            System.IO.File.Delete(sDw)
        End If

        Me.Cursor = Cursors.Default
    End Sub


#End Region

End Class
