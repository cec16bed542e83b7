' Handles the download form's lifetime and the drop-down editors over the R18 grid. Load builds
' m_cWeb from the web kind given through SetWebKbn, then sets up combos and grids and restores the
' saved layout; Closing can refuse the close, and Closed frees the list tables and child forms and
' saves grid and form layout. m_bOpen stays False until Load has finished, so combo events raised
' during setup do nothing. Holding Ctrl swaps the function key captions, and releasing it restores
' them from m_sFunc. Each combo handler writes its choice into the current R18 row and, with
' m_bIndex cleared, refills the combo that depends on it.
Imports System.Transactions
Imports GrapeCity.Win.Input
Imports RALBETO.CInterface
Imports RALBETO.CSV
Imports CLS_KC_Serv.DL_ASP
Imports CLS_KC_Serv.BL_ASP_Base

Partial Public Class frmWebDownload
    Inherits System.Windows.Forms.Form

#Region "Consts&Members"

#End Region

#Region "Property"

    ''' <summary>
    ''' Web区分
    ''' </summary>
    Public WriteOnly Property SetWebKbn() As Integer
        Set(ByVal value As Integer)
            ' The write-only properties take effect only if set before the form loads, since Load
            ' reads m_iWeb to create Cls_WebData and m_bLevel to extend the title.
            m_iWeb = value
        End Set
    End Property

    ''' <summary>
    ''' ログインID
    ''' </summary>
    Public WriteOnly Property SetUserID() As Integer
        Set(ByVal value As Integer)
            ' Goes to the application-wide My.Settings rather than a field of this form, so the
            ' value is visible beyond this form instance.
            My.Settings.UserID = value
        End Set
    End Property

    ''' <summary>
    ''' レベル区分
    ''' </summary>
    ''' <remarks>
    ''' True:LV2, False:LV1
    ''' </remarks>
    Public WriteOnly Property SetLebel() As Boolean
        Set(ByVal value As Boolean)
            ' Load reads this flag only to add a title suffix.
            m_bLevel = value
        End Set
    End Property

    ''' <summary>
    ''' ジャパンネット取込様名称照合・登録済を確定設定にする
    ''' </summary>
    Public WriteOnly Property SetJwnetNameMatch() As Boolean
        Set(ByVal value As Boolean)
            m_bMatch = value
        End Set
    End Property

    ''' <summary>
    ''' ジャパンネット取込様名称照合・確定設定を利用するか否か
    ''' </summary>
    Public WriteOnly Property SetJwnetMemory() As Boolean
        Set(ByVal value As Boolean)
            m_bMemory = value
        End Set
    End Property

#End Region

#Region "FormAction"
    Private Sub frmWebDownload_FormClosed(ByVal sender As System.Object, _
                                        ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        '一覧情報のクリア
        If (Not (m_dtR18 Is Nothing)) Then
            ' Each list table is disposed only if it exists, so closing before a list was ever
            ' filled does not throw.
            m_dtR18.Dispose()
        End If
        If (Not (m_dtR02 Is Nothing)) Then
            m_dtR02.Dispose()
        End If
        If (Not (m_dtR19 Is Nothing)) Then
            m_dtR19.Dispose()
        End If
        If (Not (m_dtR04 Is Nothing)) Then
            m_dtR04.Dispose()
        End If
        If (Not (m_dtR13 Is Nothing)) Then
            m_dtR13.Dispose()
        End If
        If (Not (m_dtR05 Is Nothing)) Then
            m_dtR05.Dispose()
        End If
        If (Not (m_dtR06 Is Nothing)) Then
            m_dtR06.Dispose()
        End If
        If (Not (m_dtR08 Is Nothing)) Then
            m_dtR08.Dispose()
        End If
        If (Not (m_dtR32 Is Nothing)) Then
            m_dtR32.Dispose()
        End If
        If (Not (m_dtE01 Is Nothing)) Then
            m_dtE01.Dispose()
        End If

        '直行決済の画面をクローズ
        If (Not (m_frmTyoku Is Nothing)) AndAlso (Not (m_frmTyoku.IsDisposed)) Then
            m_frmTyoku.Close()
            m_frmTyoku.Dispose()
        End If
        If (Not (m_frmTumi Is Nothing)) AndAlso (Not (m_frmTumi.IsDisposed)) Then
            m_frmTumi.Close()
            m_frmTumi.Dispose()
        End If
        If (Not (m_frmKen Is Nothing)) AndAlso (Not (m_frmKen.IsDisposed)) Then
            m_frmKen.Close()
            m_frmKen.Dispose()
        End If
        Dim cDgv As New CDgv
        Rem フォーム固有の終了処理を行う
        '' 条件/確認ボタン押下時の、マニフェスト一覧のカラムのサイズを固定
        '' 条件/確認ボタン押下時のマニフェスト一覧のカラム追加・削除が出来ない
        '' カラムの並び順は出来るが、退避しない、初期表示時の順番に戻る

        cDgv.SaveCell(Me, Me.dgvManiR02)
        ' The same ten grids are sized in Load and resized in Resize, so a grid added to the form
        ' needs an entry in all three places.
        cDgv.SaveCell(Me, Me.dgvManiR04)
        cDgv.SaveCell(Me, Me.dgvManiR05)
        cDgv.SaveCell(Me, Me.dgvManiR06)
        cDgv.SaveCell(Me, Me.dgvManiR08)
        cDgv.SaveCell(Me, Me.dgvManiR13)
        cDgv.SaveCell(Me, Me.dgvManiR18)
        cDgv.SaveCell(Me, Me.dgvManiR19)
        cDgv.SaveCell(Me, Me.dgvManiR32)
        cDgv.SaveCell(Me, Me.dgvManiE01)

        ' The position saved here is what cForm.Move reads back in Load.
        Dim cForm As New CFormPosEx
        ' フォーム個別処理を行う
        cForm.Save(Me)

        '基本クラス終了処理
        m_cWeb.Dispose()
        MyBase.Dispose()
    End Sub

    Private Sub frmWebDownload_FormClosing(ByVal sender As System.Object, _
                                           ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' m_bRetry is True while a download runs, so e.Cancel becomes True and the close is
        ' refused with a warning.
        If m_bRetry Then
            '処理中の場合は終了不可
            e.Cancel = m_bRetry
            MessageBox.Show("ダウンロード処理が実行中です。" & vbCrLf & _
                            "ダウンロード処理が完了してから画面を閉じてください。", WEBDOWN_MSG_TITLE, _
                            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            '処理中でない場合
            If m_bUp = False Then
                '処理中でレコードが存在している場合
                If m_dtR18.Count > 0 Then
                    Dim result As System.Windows.Forms.DialogResult = System.Windows.Forms.DialogResult.No

                    ' The question is asked only when nothing has been uploaded (m_bUp False) and
                    ' R18 holds rows; Button2 (No) is the default, so pressing Enter keeps the
                    ' form open.
                    result = MessageBox.Show(WEBDOWN_MSG_NOUP & vbCrLf & _
                                             "このまま終了しますか？", WEBDOWN_MSG_TITLE, _
                            MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                            MessageBoxDefaultButton.Button2)

                    ' Yes leaves e.Cancel untouched and the close goes ahead; No cancels it.
                    If result = Windows.Forms.DialogResult.Yes Then
                    ElseIf result = Windows.Forms.DialogResult.No Then
                        e.Cancel = True
                    End If
                End If
            End If
        End If

    End Sub

    Private Sub frmWebDownload_KeyDown(ByVal sender As System.Object, _
                                        ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Rem ************************************************************************************
        Rem 機能      : Ctrlキー押下時の処理
        Rem ************************************************************************************

        If Me.IsUketukeVisible_ = False Then Exit Sub

        'ファンクションキーが呼ばれたかどうか
        If m_bFunc = False Then
            ' m_bFunc stops key repeat from rewriting the captions while Ctrl is held, and it is
            ' set even when funcKey is disabled, so the captions are left alone until Ctrl is
            ' released.
            If e.Control = True Then
                '新しく定義しているため有効なキーのみ変更を行う
                If Me.funcKey.Enabled = True Then
                    ' Only index 4 keeps a caption (F5); all other keys in the set are blanked
                    ' while Ctrl is down.
                    For i As Integer = 0 To funcKey.KeySets(FUNC_KEY).Count - 1
                        Select Case i
                            Case 4
                                funcKey.KeySets(FUNC_KEY)(i).Text = "F5 最新更新"
                            Case Else
                                funcKey.KeySets(FUNC_KEY)(i).Text = ""
                        End Select
                    Next
                End If
                m_bFunc = True
            End If
        End If

    End Sub

    Private Sub frmWebDownload_KeyUp(ByVal sender As System.Object, _
                                        ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        Rem ************************************************************************************
        Rem 機能      : Ctrlキー押上時の処理
        Rem ************************************************************************************

        If Me.IsUketukeVisible_ = False Then Exit Sub

        'ファンクションキーが呼ばれたかどうか
        If e.KeyCode = Keys.ControlKey Then

            ' Every caption is rewritten from m_sFunc on Ctrl release, even if KeyDown changed
            ' nothing; the loop is bounded by m_sFunc, so m_sFunc must not be longer than the key
            ' set.
            For i As Integer = 0 To m_sFunc.GetLength(0) - 1
                funcKey.KeySets(FUNC_KEY)(i).Text = m_sFunc(i)
            Next

            m_bFunc = False
        End If

    End Sub

    Private Sub frmWebDownload_Load(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) Handles MyBase.Load
        If (Not Me.DesignMode) Then

            ' While m_bOpen is False, the SelectedIndexChanged handlers return at once, so filling
            ' the combos and grids below does not write into rows.
            m_bOpen = False

            'WEBクラス生成
            m_cWeb = New Cls_WebData(m_iWeb)

            '画面名称
            Me.Text = Me.Text & CWebUtl.SystemTitle(m_cWeb.AspKbn)

            'レベルによって名称を変える
            If m_bLevel = True Then
                ' The title suffix is added only at level 2 (m_bLevel True) and only for m_iWeb 8
                ' or 9.
                Select Case m_iWeb
                    Case 8, 9
                        Me.Text = Me.Text & "（排出事業場　厳密モード）"
                End Select
            End If
            'レベルによっての処理制限-------------------------------------------------------------------

            '使用者特定
            Dim sTmp As String = CSmsdb.GetEnvironmentVariable("RALBETO_USER")
            ' SANPAI is checked only when RALBETO_USER does not match; a match on either value sets
            ' m_bEnv.
            Select Case sTmp
                ' Neither branch sets m_bEnv to False, so it keeps its earlier value when no
                ' variable matches.
                Case "QWERT"
                    m_bEnv = True
                Case Else
                    '管理者でも機能しないメニュー無効にする場合
                    'は必要
                    sTmp = CSmsdb.GetEnvironmentVariable("SANPAI")
                    Select Case sTmp
                        Case "ZENDAVO"                  '20110218 データを開発と手元にて取得されるので保留
                            m_bEnv = True
                    End Select
            End Select

            'コンボボックス初期化
            Call InitCombo_()
            'DataGridView初期化
            Call InitDataGridView_()
            'DataGridView列定義
            Call FrontDataGridViewR18_()

            ' Order matters: combos and grids are created and R18 columns defined before Init_ and
            ' before the column sizing below.
            Call Init_()

            '吹き出しヒント
            Call SetBalloonTipInfo_()

            'DataGridVewの列幅を自動で計算する
            Dim cDgv As New CDgv
            '条件/確認ボタン押下時の、マニフェスト一覧のカラムのサイズを固定
            '条件/確認ボタン押下時のマニフェスト一覧のカラム追加・削除が出来ない
            '条件/確認時のカラムの並び順は出来るが、退避しない、初期表示時の順番に戻る

            cDgv.SizeCell(Me, Me.dgvManiR02)
            cDgv.SizeCell(Me, Me.dgvManiR04)
            cDgv.SizeCell(Me, Me.dgvManiR05)
            cDgv.SizeCell(Me, Me.dgvManiR06)
            cDgv.SizeCell(Me, Me.dgvManiR08)
            cDgv.SizeCell(Me, Me.dgvManiR13)
            cDgv.SizeCell(Me, Me.dgvManiR18)
            cDgv.SizeCell(Me, Me.dgvManiR19)
            cDgv.SizeCell(Me, Me.dgvManiR32)
            cDgv.SizeCell(Me, Me.dgvManiE01)


            Rem フォームの位置
            Dim iRet As Boolean = False
            Dim cForm As New CFormPosEx
            'フォーム個別処理を行う
            iRet = cForm.Move(Me)

            ' When Move reports that it did not place the form, the form is centred with no owner
            ' and zero offsets.
            If iRet = False Then
                cForm.CenterWindow(Me, Nothing, 0, 0)
            End If


            ' Only from here on do combo selections edit the grid; InitUkewatashi_ runs after
            ' this, so any selection it makes is handled.
            m_bOpen = True

            Call InitUkewatashi_()

        End If

    End Sub

    Private Sub frmWebDownload_Resize(ByVal sender As System.Object, _
                                      ByVal e As System.EventArgs) Handles Me.Resize

        'データグリッドビューのサイズを行う
        dgvManiR18.Width = Me.Size.Width - WEBDOWN_WIDTH
        ' The R18 grid takes the form size minus fixed margins, and the other nine copy it so all
        ' grids share one box; with a form 1200 wide and a margin of 40, every grid becomes 1160
        ' wide.
        dgvManiR18.Height = Me.Size.Height - WEBDOWN_HEIGHT

        dgvManiR02.Width = dgvManiR18.Width
        dgvManiR02.Height = dgvManiR18.Height

        dgvManiR04.Width = dgvManiR18.Width
        dgvManiR04.Height = dgvManiR18.Height

        dgvManiR05.Width = dgvManiR18.Width
        dgvManiR05.Height = dgvManiR18.Height

        dgvManiR06.Width = dgvManiR18.Width
        dgvManiR06.Height = dgvManiR18.Height

        dgvManiR08.Width = dgvManiR18.Width
        dgvManiR08.Height = dgvManiR18.Height

        dgvManiR13.Width = dgvManiR18.Width
        dgvManiR13.Height = dgvManiR18.Height

        dgvManiR19.Width = dgvManiR18.Width
        dgvManiR19.Height = dgvManiR18.Height

        dgvManiR32.Width = dgvManiR18.Width
        dgvManiR32.Height = dgvManiR18.Height

        dgvManiE01.Width = dgvManiR18.Width
        dgvManiE01.Height = dgvManiR18.Height

        ' The progress bar is laid out again after the grids change size.
        Call doSetProgressBar_()

    End Sub

#End Region

#Region "コンボボックス"

    Private Sub cmbEdiCode_SelectedIndexChanged(ByVal sender As Object,
                                                ByVal e As EventArgs) Handles cmbEdiCode.SelectedIndexChanged

        ' Ignored during Load; afterwards the chosen item's Description fills edtEdiName, and no
        ' selection clears it.
        If m_bOpen = True Then
            Dim combo As Combo = DirectCast(sender, Combo)

            If combo.SelectedIndex > -1 Then
                edtEdiName.Text = CType(combo.SelectedItem, ListItemBase).Description.ToString
                Exit Sub
            End If
            edtEdiName.Text = ""
        End If

    End Sub

    Private Sub cmbMani_SelectedIndexChanged(ByVal sender As Object,
                                             ByVal e As EventArgs) Handles cmbMani.SelectedIndexChanged

        If m_bOpen = False Then Exit Sub
        ' m_bIndex is False while a handler refills a dependent combo, so the refill does not
        ' cascade back into the row.
        If m_bIndex = False Then Exit Sub

        If Me.dgvManiR18.CurrentRow Is Nothing = True Then Exit Sub

        Dim colDbName As String = "db_ManiKbnNameR18"
        Dim colDispName As String = "db_ManiKbnR18"

        ' The combo edits whichever R18 row is current; with no current row, nothing is written.
        Dim Row As DataGridViewRow = Me.dgvManiR18.Rows(Me.dgvManiR18.CurrentRow.Index)
        Dim combo As Combo = DirectCast(sender, Combo)

        Dim cellManiKbnName As DataGridViewCell = Row.Cells(colDbName)
        Dim cellManiKbn As DataGridViewCell = Row.Cells(colDispName)
        Dim iKeyNo As Integer = 0

        If combo.Visible = True Then
            ' Shows the choice in the row's two cells first, so EditR18_ receives the values just
            ' set.
            Call ComboSelectedIndexChanged_(combo, _
                                            cellManiKbnName, _
                                            cellManiKbn)

            ' TryParse leaves iKeyNo at 0 when the key cell does not parse.
            Call Integer.TryParse(Row.Cells(WEBDOWN_KEY_R18).Value.ToString(), iKeyNo)
            ' Removing "R18" turns the grid column name into the field name, e.g.
            ' "db_ManiKbnNameR18" becomes "db_ManiKbnName".
            Call EditR18_(iKeyNo, colDbName.Replace("R18", ""), colDispName.Replace("R18", ""), cellManiKbnName.Value, cellManiKbn.Value, Row, combo)

            ' Cleared so that rebinding cmbKind below does not run the kind combo's own handler
            ' into this row.
            m_bIndex = False

            'コンボボックス連動
            colDbName = "db_KindCodeR18"
            colDispName = "db_KindNameR18"

            cellManiKbnName = Row.Cells(colDbName)
            cellManiKbn = Row.Cells(colDispName)

            Call ComboDataSourceChangeR18Ex_(Me.dgvManiR18, Me.cmbKind, Row, cellManiKbnName, cellManiKbn, colDbName, colDispName, iKeyNo)

            ' When the rebound cmbKind has no match for the row, the name code and name cells are
            ' reset to 0 and empty.
            If Me.cmbKind.SelectedIndex = -1 Then
                Row.Cells("db_NameCodeR18").Value = 0
                Row.Cells("db_NameNameR18").Value = ""
            End If

            m_bIndex = True

        End If

    End Sub

    Private Sub cmbHcd_KeyDown(ByVal sender As Object,
                               ByVal e As KeyEventArgs) Handles cmbHcd.KeyDown


        Dim combo As Combo = DirectCast(sender, Combo)

        Select Case e.KeyCode
            ' K opens the kana search for this combo with category Haisyutu and a zero filter
            ' code; every other key is ignored.
            Case Keys.K
                Call DoFindKana_(combo, SelectKanaTypeNum.Haisyutu, 0)

            Case Else
                Exit Select
        End Select

    End Sub

    Private Sub cmbHcd_SelectedIndexChanged(ByVal sender As Object,
                                            ByVal e As EventArgs) Handles cmbHcd.SelectedIndexChanged

        If m_bOpen = False Then Exit Sub
        If m_bIndex = False Then Exit Sub

        If Me.dgvManiR18.CurrentRow Is Nothing = True Then Exit Sub

        Dim colDbName As String = "db_HcodeR18"
        Dim colDispName As String = "db_HnameR18"


        Dim Row As DataGridViewRow = Me.dgvManiR18.Rows(Me.dgvManiR18.CurrentRow.Index)
        Dim combo As Combo = DirectCast(sender, Combo)

        Dim cellManiKbnName As DataGridViewCell = Row.Cells(colDbName)
        Dim cellManiKbn As DataGridViewCell = Row.Cells(colDispName)
        Dim iKeyNo As Integer = 0

        If combo.Visible = True Then
            ' The Ex_ variants are used here, unlike cmbMani; the flow is otherwise the same:
            ' show, store with EditR18Ex_, then refill the dependent combo.
            Call ComboSelectedIndexChangedEx_(combo, _
                                            cellManiKbnName, _
                                            cellManiKbn)
            Call Integer.TryParse(Row.Cells(WEBDOWN_KEY_R18).Value.ToString(), iKeyNo)
            Call EditR18Ex_(iKeyNo, colDbName.Replace("R18", ""), colDispName.Replace("R18", ""), cellManiKbnName.Value, cellManiKbn.Value, Row, combo)

            m_bIndex = False

            'コンボボックス連動
            colDbName = "db_JcodeR18"
            colDispName = "db_JnameR18"

            cellManiKbnName = Row.Cells(colDbName)
            cellManiKbn = Row.Cells(colDispName)

            ' cmbJcd is rebound from the current row with m_bIndex False, so its handler does not
            ' fire during the refill.
            ComboDataSourceChangeR18Ex_(Me.dgvManiR18, cmbJcd, Row, cellManiKbnName, cellManiKbn, colDbName, colDispName, iKeyNo)
            m_bIndex = True
        End If
    End Sub

    Private Sub cmbHcd_Validating(ByVal sender As Object,
                                  ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbHcd.Validating

        Dim combo As Combo = DirectCast(sender, Combo)

        If combo.Visible = True Then

            ' Running the change handler again commits the typed text to the row even when no
            ' index change event was raised.
            Call cmbHcd_SelectedIndexChanged(combo, e)

            If combo.Text <> "" Then
                ' Text that matches no item shows the tip and cancels validation, so focus stays
                ' in the combo; empty text always passes.
                If combo.SelectedIndex = -1 Then
                    '無い
                    TipMsg.Show(combo, m_comboErrInfo)

                    e.Cancel = True
                    Exit Sub
                End If
            End If

        End If

    End Sub

    Private Sub cmbJcd_KeyDown(ByVal sender As Object,
                               ByVal e As KeyEventArgs) Handles cmbJcd.KeyDown


        Dim combo As Combo = DirectCast(sender, Combo)
        Dim iCode As Integer = 0

        Select Case e.KeyCode
            Case Keys.K

                If Me.dgvManiR18.CurrentRow Is Nothing = False Then
                    ' The search is filtered by the current row's db_HcodeR18 value, or 0 if it
                    ' does not parse; with no current row, K does nothing.
                    Call Integer.TryParse(Me.dgvManiR18.Item("db_HcodeR18", Me.dgvManiR18.CurrentRow.Index).Value.ToString, iCode)
                    Call DoFindKana_(combo, SelectKanaTypeNum.JyutaiCol, iCode)
                End If

            Case Else
                Exit Select
        End Select

    End Sub

    Private Sub cmbJcd_SelectedIndexChanged(ByVal sender As Object,
                                            ByVal e As EventArgs) Handles cmbJcd.SelectedIndexChanged

        If m_bOpen = False Then Exit Sub
        If m_bIndex = False Then Exit Sub

        If Me.dgvManiR18.CurrentRow Is Nothing = True Then Exit Sub

        Dim colDbName As String = "db_JcodeR18"
        Dim colDispName As String = "db_JnameR18"

        Dim Row As DataGridViewRow = Me.dgvManiR18.Rows(Me.dgvManiR18.CurrentRow.Index)
        Dim combo As Combo = DirectCast(sender, Combo)

        Dim cellManiKbnName As DataGridViewCell = Row.Cells(colDbName)
        Dim cellManiKbn As DataGridViewCell = Row.Cells(colDispName)
        Dim iKeyNo As Integer = 0

        ' This combo ends the chain: it neither clears m_bIndex nor refills another combo.
        If combo.Visible = True Then
            Call ComboSelectedIndexChangedEx_(combo, _
                                            cellManiKbnName, _
                                            cellManiKbn)
            Call Integer.TryParse(Row.Cells(WEBDOWN_KEY_R18).Value.ToString(), iKeyNo)
            Call EditR18Ex_(iKeyNo, colDbName.Replace("R18", ""), colDispName.Replace("R18", ""), cellManiKbnName.Value, cellManiKbn.Value, Row, combo)

        End If

    End Sub

    Private Sub cmbJcd_Validating(ByVal sender As Object,
                                  ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbJcd.Validating

        Dim combo As Combo = DirectCast(sender, Combo)

        If combo.Visible = True Then
            ' Same commit-then-check rule as cmbHcd_Validating.
            Call cmbJcd_SelectedIndexChanged(combo, e)

            If combo.Text <> "" Then
                If combo.SelectedIndex = -1 Then
                    '無い
                    TipMsg.Show(combo, m_comboErrInfo)

                    e.Cancel = True
                    Exit Sub
                End If
            End If

        End If

    End Sub

    Private Sub cmbScd_KeyDown(ByVal sender As Object,
                               ByVal e As KeyEventArgs) Handles cmbScd.KeyDown

        Dim combo As Combo = DirectCast(sender, Combo)

        Select Case e.KeyCode
            Case Keys.K
                ' Same kana search as cmbHcd, using category CompCode.
                Call DoFindKana_(combo, SelectKanaTypeNum.CompCode, 0)

            Case Else
                Exit Select
        End Select

    End Sub

    Private Sub cmbScd_SelectedIndexChanged(ByVal sender As Object,
                                            ByVal e As EventArgs) Handles cmbScd.SelectedIndexChanged

        If m_bOpen = False Then Exit Sub
        If m_bIndex = False Then Exit Sub

        If Me.dgvManiR18.CurrentRow Is Nothing = True Then Exit Sub

        Dim colDbName As String = "db_ScodeR18"
        Dim colDispName As String = "db_SnameR18"

        Dim Row As DataGridViewRow = Me.dgvManiR18.Rows(Me.dgvManiR18.CurrentRow.Index)
        Dim combo As Combo = DirectCast(sender, Combo)

        Dim cellManiKbnName As DataGridViewCell = Row.Cells(colDbName)
        Dim cellManiKbn As DataGridViewCell = Row.Cells(colDispName)
        Dim iKeyNo As Integer = 0

        If combo.Visible = True Then
            ' Same flow as cmbHcd, except that the dependent combo refilled afterwards is cmbSJcd.
            Call ComboSelectedIndexChangedEx_(combo, _
                                            cellManiKbnName, _
                                            cellManiKbn)
            Call Integer.TryParse(Row.Cells(WEBDOWN_KEY_R18).Value.ToString(), iKeyNo)
            EditR18Ex_(iKeyNo, colDbName.Replace("R18", ""), colDispName.Replace("R18", ""), cellManiKbnName.Value, cellManiKbn.Value, Row, combo)

            m_bIndex = False

            'コンボボックス連動
            colDbName = "db_SJcodeR18"
            colDispName = "db_SJnameR18"

            cellManiKbnName = Row.Cells(colDbName)
            cellManiKbn = Row.Cells(colDispName)

            ' cmbSJcd is refilled from the row's db_SJcodeR18 and db_SJnameR18 cells under the
            ' cleared m_bIndex guard, which is restored right after.
            Call ComboDataSourceChangeR18Ex_(Me.dgvManiR18, Me.cmbSJcd, Row, cellManiKbnName, cellManiKbn, colDbName, colDispName, iKeyNo)
            m_bIndex = True

        End If

    End Sub

#End Region


End Class
