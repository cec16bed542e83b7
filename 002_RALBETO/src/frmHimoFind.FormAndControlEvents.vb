' Drives a search dialog: the user sets code, date and number ranges, runs a search into the
' dgvMani grid, and hands the selected rows back to the owning frmHimoUp form. The write-only
' properties must be set before the form is shown, because Load builds Cls_WebData from m_iWeb and
' checks m_iUser and m_sPass. m_bOpen is False while Load fills the combos, so the combo handlers
' ignore those changes. m_bFind records whether a search ran, and the close handler uses it to
' decide whether to save the search conditions.
Imports GrapeCity.Win
Imports GrapeCity.Win.Input
Imports RALBETO.CGridKing
Imports System.ComponentModel
Imports RALBETO.CTextBoxCode
Imports System.Windows.Forms
Partial Public Class frmHimoFind
    Inherits System.Windows.Forms.Form

    '---------------------
    '引数用メンバ変数
    '---------------------

    ''' <summary>Web区分取得セット</summary>
    ''' <remarks></remarks>
    Public WriteOnly Property SetWebKbn() As Integer
        Set(ByVal iWeb As Integer)
            ' Load reads this value once to construct m_cWeb, so it must be assigned before the
            ' form loads; changing it afterwards has no effect on the open form.
            m_iWeb = iWeb
        End Set
    End Property

    ''' <summary>
    ''' ユーザーID取得セット
    ''' </summary>
    ''' <remarks></remarks>
    Public WriteOnly Property SetUserID() As Integer
        Set(value As Integer)
            ' The id goes both into My.Settings.UserID, for code that reads the setting, and into
            ' m_iUser, which Load tests to decide whether the extra date filter is shown.
            My.Settings.UserID = value
            m_iUser = value
        End Set
    End Property

    ''' <summary>
    ''' パスワード取得セット
    ''' </summary>
    ''' <remarks></remarks>
    Public WriteOnly Property SetPass() As String
        Set(pValue As String)
            ' Load checks this only together with m_iUser, so setting it alone does not change
            ' what the form shows.
            m_sPass = pValue
        End Set
    End Property

    '---------------------
    'フォームを閉じる時
    '---------------------
    Private Sub frmHimoFind_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' CFormPosEx holds the form's position and size; Save here pairs with Move in Load so the
        ' next opening restores the same placement.
        Dim cPos As New CFormPosEx     'コントロールの設定（位置、サイズ）

        ' Conditions are saved only if a search ran in this session. Load clears m_bFind after
        ' reading the saved file, so just opening and closing the form never writes conditions.
        If m_bFind Then SetFindSave_()

        cPos.Save(Me)

        ' m_cWeb is created in Load and released here, so it must not be used after the form
        ' closes.
        m_cWeb.Dispose()
        Me.Dispose()
    End Sub

    '----------------------------------------------------------------------------------
    'FUNCTION:frmHimoFind_Load()
    '
    'PARAM   :なし
    'RETURN  :
    '
    'DIFINE  :フォームロード時
    '----------------------------------------------------------------------------------
    Private Sub frmHimoFind_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cPos As New CFormPosEx     'コントロールの設定（位置、サイズ）

        ' With m_bOpen False, the SelectedIndexChanged handlers of the combos exit at once, so
        ' filling the lists in SetCombo_ does not trigger name lookups or refill cmbJcode.
        m_bOpen = False
        ' The Web kind passed in through SetWebKbn selects the data source; the system title in
        ' the next line comes from its AspKbn.
        m_cWeb = New Cls_WebData(m_iWeb)
        Text = Text & CWebUtl.SystemTitle(m_cWeb.AspKbn)

        SetCombo_()
        SetBalloonTipInfo_()
        '位置とサイズをセット
        If Not cPos.Move(Me) Then cPos.CenterWindow(Me)

        ' m_bOpen is set to True before ReadXmlFile_, so any combo selections it restores go
        ' through the full handlers, and name boxes and the dependent cmbJcode list stay in step.
        m_bOpen = True
        '取得データを表に反映
        ReadXmlFile_()

        ' Cleared after the saved conditions are read, so restoring them does not count as a
        ' search.
        m_bFind = False

        ' The extra issue-date filter (lblMdate and dteMdate) is made visible only when the user
        ' id is zero and the password equals the fixed literal, or when the RALBETO_USER
        ' environment variable matches the fixed value. Otherwise it keeps its designer
        ' visibility.
        If (m_iUser = 0 AndAlso m_sPass = "<PASSWORD>") OrElse CSmsdb.GetEnvironmentVariable("RALBETO_USER") = "QWERT" Then
            lblMdate.Visible = True
            dteMdate.Visible = True
        End If
        ' The default value is the current date and time moved back two years on the same month
        ' and day.
        dteMdate.Value = DateAdd(DateInterval.Year, -2, Now)
    End Sub

    '----------------------------------------------------------------------------------
    'FUNCTION:frmHimoFind_Resize()
    '
    'PARAM   :なし
    'RETURN  :
    '
    'DIFINE  :フォームリサイズ時の各コントロール位置の更新処理
    '----------------------------------------------------------------------------------
    Private Sub frmHimoFind_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' The grid takes the form size minus fixed margins that leave room for the other controls.
        ' For example, a form width of 900 with a margin constant of 40 gives a grid 860 wide.
        dgvMani.Width = Size.Width - HIMOFIND_WIDTH   'データグリッドの幅の再設定
        dgvMani.Height = Size.Height - HIMOFIND_HEIGHT   'データグリッドの高さの再設定
        ' Both buttons sit on one row just below the grid's bottom edge, offset by btnClose's top
        ' margin, so they follow the grid when the form is resized.
        btnClose.Top = dgvMani.Location.Y + dgvMani.Size.Height + btnClose.Margin.Top
        btnAgre.Top = btnClose.Top
    End Sub

    '---------------------
    '検索ボタンクリック時
    '---------------------
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' This handler runs the search despite its name, passing whether rbnTransOn is checked.
        ' m_bFind is set afterwards so that closing the form saves the conditions.
        DoManiSearch_(rbnTransOn.Checked)
        m_bFind = True
    End Sub

    '---------------------
    'クリアボタンクリック時
    '---------------------
    Private Sub btnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClear.Click
        DoClear_()
    End Sub

    '---------------------
    '科目ボタンクリック
    '---------------------
    Private Sub btnHkana_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHkana.Click
        ' Each kana button opens a picker for its own combo. The Kamoku, Jigyo and Shisho types
        ' select which list is offered.
        ButtonClick_(cmbHcode, SelectKanaTypeNum.Kamoku)
    End Sub

    '---------------------
    '事業ボタンクリック
    '---------------------
    Private Sub btnTkana_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTkana.Click
        ButtonClick_(cmbTcode, SelectKanaTypeNum.Jigyo)
    End Sub

    '---------------------
    '支所ボタンクリック
    '---------------------
    Private Sub btnSkana_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSkana.Click
        ButtonClick_(cmbScode, SelectKanaTypeNum.Shisho)
    End Sub

    '---------------------
    '支所ボタンクリック
    '---------------------
    Private Sub btnSSkana_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSSkana.Click
        ' cmbSScode uses the same Shisho picker type as cmbScode.
        ButtonClick_(cmbSScode, SelectKanaTypeNum.Shisho)
    End Sub

    '---------------------
    '同意ボタンクリック時
    '---------------------
    Private Sub btnAgre_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAgre.Click
        ' The owner must be a frmHimoUp. A missing owner or a different owner type makes this line
        ' throw, so the form has to be shown with that owner set.
        CType(Owner, frmHimoUp).SetDataGrid = dgvMani.SelectedRows

        ' Closing goes through btnClose, so agreeing follows the same close path and saves
        ' conditions and placement.
        btnClose.PerformClick()
    End Sub

    '---------------------
    '閉じるボタンクリック時
    '---------------------
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    '---------------------
    'グリッドセルクリック時
    '---------------------
    Private Sub dgvMani_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvMani.CellContentClick

    End Sub

    '---------------------
    'グリッドマウスクリック時
    '---------------------
    Private Sub dgvMani_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvMani.MouseClick
        ' Shows the selected count over the total, for example 3 rows selected out of 120 gives "3
        ' / 120". The text is refreshed only on mouse clicks in the grid.
        edtCount.Text = dgvMani.SelectedRows.Count.ToString & " / " & _
                        dgvMani.Rows.Count.ToString
    End Sub

    '---------------------
    'グリッドマウスダブルクリック時
    '---------------------
    Private Sub dgvMani_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvMani.MouseDoubleClick
        ' A double-click counts as agreeing: the selected rows go to the owner and the form
        ' closes.
        btnAgre.PerformClick()
    End Sub

    '---------------------
    'メニュー発行日付終了設定
    '---------------------
    Private Sub dteMdateSta_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dteMdateSta.ValueChanged
        ' Each start date copies itself into its end date, so a new start gives a one-day range,
        ' for example a start on the 5th sets the end to the 5th. The user can then widen the end;
        ' changing the start again overwrites it.
        dteMdateEnd.Value = dteMdateSta.Value
    End Sub

    '---------------------
    '登録日付終了設定
    '---------------------
    Private Sub dteTdateSta_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dteTdateSta.ValueChanged
        dteTdateEnd.Value = dteTdateSta.Value
    End Sub

    '---------------------
    '連携日付終了設定
    '---------------------
    Private Sub dteSdateSta_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dteSdateSta.ValueChanged
        dteSdateEnd.Value = dteSdateSta.Value
    End Sub

    '---------------------
    '支払日付終了設定
    '---------------------
    Private Sub dteSSdateSta_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dteSSdateSta.ValueChanged
        dteSSdateEnd.Value = dteSSdateSta.Value
    End Sub

    '---------------------
    '更新日付終了設定
    '---------------------
    Private Sub dteUdateSta_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dteUdateSta.ValueChanged
        dteUdateEnd.Value = dteUdateSta.Value
    End Sub

    '----------------------------------------------------------------------------------
    'FUNCTION:numMnoSta_Validated()
    '
    'PARAM   :なし
    'RETURN  :なし
    '
    'DIFINE  :明細番号終了設定時
    '----------------------------------------------------------------------------------
    Private Sub numMnoSta_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles numMnoSta.Validated
        ' The end number is copied only when focus leaves the start box (Validated), not on each
        ' value change, so typing digits does not keep resetting the end.
        numMnoEnd.Value = numMnoSta.Value
    End Sub

    '----------------------------------------------------------------------------------
    'FUNCTION:numMnoSta_ValueChanged()
    '
    'PARAM   :なし
    'RETURN  :なし
    '
    'DIFINE  :明細番号終了設定時
    '----------------------------------------------------------------------------------
    Private Sub numMnoSta_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numMnoSta.ValueChanged
    End Sub

    '----------------------------------------------------------------------------------
    'FUNCTION:numKeySta_Validated()
    '
    'PARAM   :なし
    'RETURN  :
    '
    'DIFINE  :管理コード終了設定時
    '----------------------------------------------------------------------------------
    Private Sub numKeySta_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles numKeySta.Validated
        ' This uses the same rule as the item number range: the end takes the start value once the
        ' start box is left.
        numKeyEnd.Value = numKeySta.Value
    End Sub

    '----------------------------------------------------------------------------------
    'FUNCTION:numKeySta_ValueChanged()
    '
    'PARAM   :なし
    'RETURN  :なし
    '
    'DIFINE  :管理コード終了設定時
    '----------------------------------------------------------------------------------
    Private Sub numKeySta_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numKeySta.ValueChanged
    End Sub

    '----------------------------------------------------------------------------------
    'FUNCTION:edtOrdSta_TextChanged()
    '
    'PARAM   :なし
    'RETURN  :
    '
    'DIFINE  :発注番号終了設定時
    '----------------------------------------------------------------------------------
    Private Sub edtOrdSta_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles edtOrdSta.TextChanged
        ' Unlike the numeric ranges, this copies on every text change, so any edit to the start
        ' order number overwrites whatever was typed in the end box.
        edtOrdEnd.Text = edtOrdSta.Text
    End Sub

    '---------------------
    '科目キー入力有り時
    '---------------------
    Private Sub cmbHcode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbHcode.KeyDown
        ' Pressing K in the code combo opens the same kana picker as its button.
        Select Case e.KeyCode
            Case Keys.K
                btnHkana.PerformClick()
        End Select
    End Sub

    '----------------------------------------------------------------------------------
    'FUNCTION:cmbHcode_SelectedIndexChanged()
    '
    'PARAM   :なし
    'RETURN  :なし
    '
    'DIFINE  :科目選択時
    '----------------------------------------------------------------------------------
    Private Sub cmbHcode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbHcode.SelectedIndexChanged
        ' This exits during Load so that populating the combos has no side effects.
        If Not m_bOpen Then Exit Sub

        Dim cmbCombo As GrapeCity.Win.Input.Combo = CType(sender, GrapeCity.Win.Input.Combo)

        ' Shows the name belonging to the selected code in edtHname.
        ComboSelectedIndexChanged_(cmbCombo, edtHname)

        ' An index of 0 or -1 refills cmbJcode with the argument 0, and any higher index passes
        ' the selected item's value. The Jcode list therefore depends on the Hcode choice and must
        ' be refreshed whenever the Hcode changes.
        If Me.cmbHcode.SelectedIndex > 0 Then
            SetComboKing.m02(Me.cmbJcode, CInt(Me.cmbHcode.SelectedItem.Value))
        Else
            SetComboKing.m02(Me.cmbJcode, 0)
        End If
    End Sub

    '----------------------------------------------------------------------------------
    'FUNCTION:cmbHcode_Validating()
    '
    'PARAM   :なし
    'RETURN  :なし
    '
    'DIFINE  :科目フォーカスアウト時の処理
    '----------------------------------------------------------------------------------
    Private Sub cmbHcode_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbHcode.Validating
        Dim cmbCombo As GrapeCity.Win.Input.Combo = CType(sender, GrapeCity.Win.Input.Combo)

        ' This re-runs the selection handler before checking, so the name box and the cmbJcode
        ' list match whatever was typed.
        cmbHcode_SelectedIndexChanged(cmbCombo, e)
        ' Typed text that matches no item leaves SelectedIndex at -1. A tip is then shown and the
        ' focus change is cancelled. Empty text is accepted as no filter.
        If cmbCombo.SelectedIndex = -1 AndAlso cmbCombo.Text <> "" Then
            TipMsg.Show(cmbCombo, m_comboErrInfo)

            e.Cancel = True
        End If
    End Sub

    '----------------------------------------------------------------------------------
    'FUNCTION:cmbJcode_SelectedIndexChanged()
    '
    'PARAM   :なし
    'RETURN  :なし
    '
    'DIFINE  :事業選択時
    '----------------------------------------------------------------------------------
    Private Sub cmbJcode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbJcode.SelectedIndexChanged
        If Not m_bOpen Then Exit Sub

        Dim cmbCombo As GrapeCity.Win.Input.Combo = CType(sender, GrapeCity.Win.Input.Combo)

        ComboSelectedIndexChanged_(cmbCombo, edtJname)
    End Sub

    '----------------------------------------------------------------------------------
    'FUNCTION:cmbJcode_Validating()
    '
    'PARAM   :なし
    'RETURN  :なし
    '
    'DIFINE  :事業フォーカスアウト時の処理
    '----------------------------------------------------------------------------------
    Private Sub cmbJcode_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbJcode.Validating
        Dim cmbCombo As GrapeCity.Win.Input.Combo = CType(sender, GrapeCity.Win.Input.Combo)

        cmbJcode_SelectedIndexChanged(cmbCombo, e)
        ' This applies the same rule as cmbHcode: non-empty text must match an item, or focus
        ' cannot leave.
        If cmbCombo.Text <> "" Then
            If cmbCombo.SelectedIndex = -1 Then
                TipMsg.Show(cmbCombo, m_comboErrInfo)

                e.Cancel = True
            End If
        End If
    End Sub

    '----------------------------------------------------------------------------------
    'FUNCTION:cmbTcode_KeyDown()
    '
    'PARAM   :なし
    'RETURN  :なし
    '
    'DIFINE  :事業キー入力有り時
    '----------------------------------------------------------------------------------
    Private Sub cmbTcode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbTcode.KeyDown
        Select Case e.KeyCode
            Case Keys.K
                btnTkana.PerformClick()
        End Select
    End Sub

    '----------------------------------------------------------------------------------
    'FUNCTION:cmbTcode_SelectedIndexChanged()
    '
    'PARAM   :なし
    'RETURN  :なし
    '
    'DIFINE  :事業選択時
    '----------------------------------------------------------------------------------
    Private Sub cmbTcode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTcode.SelectedIndexChanged
        If Not m_bOpen Then Exit Sub

        Dim cmbCombo As GrapeCity.Win.Input.Combo = CType(sender, GrapeCity.Win.Input.Combo)

        ' Unlike cmbHcode, this fills only edtTname and refreshes no dependent list.
        ComboSelectedIndexChanged_(cmbCombo, edtTname)
    End Sub

    '----------------------------------------------------------------------------------
    'FUNCTION:cmbTcode_Validating()
    '
    'PARAM   :なし
    'RETURN  :なし
    '
    'DIFINE  :事業フォーカスアウト時の処理
    '----------------------------------------------------------------------------------
    Private Sub cmbTcode_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbTcode.Validating
        Dim cmbCombo As GrapeCity.Win.Input.Combo = CType(sender, GrapeCity.Win.Input.Combo)

        cmbTcode_SelectedIndexChanged(cmbCombo, e)
        ' Text that matches no entry blocks leaving the combo until it is corrected or cleared.
        If cmbCombo.SelectedIndex = -1 AndAlso cmbCombo.Text <> "" Then
            TipMsg.Show(cmbCombo, m_comboErrInfo)

            e.Cancel = True
        End If
    End Sub

    '----------------------------------------------------------------------------------
    'FUNCTION:cmbScode_KeyDown()
    '
    'PARAM   :なし
    'RETURN  :なし
    '
    'DIFINE  :支所キー入力有り時
    '----------------------------------------------------------------------------------
    Private Sub cmbScode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbScode.KeyDown
        ' K opens the branch kana picker for cmbScode, the same as clicking btnSkana.
        Select Case e.KeyCode
            Case Keys.K
                btnSkana.PerformClick()
        End Select
    End Sub
End Class
