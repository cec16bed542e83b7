' Shows a list of pending JWNET send reservations fetched through Cls_WebData and lets the user
' cancel the selected ones in one batch. The caller sets the write-only properties before the form
' loads, because the Load handler reads them to create the web connection and to choose between
' the batch-cancel mode (kind 0, with Find and Send) and a read-only check view that searches at
' once. DoFind_ has the service write a comma-separated result file, SetDataRead_ parses it into
' m_oDt, and SetDataGridView_ copies m_oDt into dgvYoyaku. Ticks in the grid flow back into m_oDt,
' and doSendYoyaku_ posts the ticked reservation IDs to the server and then searches again.
' m_bFind stops the grid's change events from writing back into m_oDt while a search rebuilds the
' grid.
Imports Microsoft.VisualBasic
Imports System
Imports System.IO
Imports System.Text
Imports GrapeCity.Win.Input

''' <summary>
''' Ｗｅｂ予約一括取消し
''' </summary>
''' <remarks></remarks>
Public Class frmWebRemove

#Region "メンバー定数"
    Private Const WEBLIST_MSG_TITLE As String = "ＡＳＰ印刷設定"
    Private Const WEBLIST_MSG_NONE As String = "対象が存在しません"
    Private Const WEBLIST_FILE As String = "YoyakuList.dat"
    ''' <summary>
    ''' Margins that the Resize handler subtracts from the form size to get the grid size, so the
    ''' grid keeps a fixed border around it.
    ''' </summary>
    Private Const WEBLIST_WIDTH As Integer = 37
    Private Const WEBLIST_HEIGHT As Integer = 129
    ''' <summary>
    ''' List-kind codes. They are compared with the Value of the cmbKind items. Only RESEV (1),
    ''' TRANS (2) and ERR (3) lead to a search in DoFind_, and DoEnabled_ handles 0 to 7 by number.
    ''' </summary>
    Private Const WEBLIST_LST_NONE As Integer = &H0
    Private Const WEBLIST_LST_RESEV As Integer = &H1
    Private Const WEBLIST_LST_TRANS As Integer = &H2
    Private Const WEBLIST_LST_ERR As Integer = &H3
    Private Const WEBLIST_LST_CNENT As Integer = &H4
    Private Const WEBLIST_LST_DNENT As Integer = &H5
    Private Const WEBLIST_LST_UNSNT As Integer = &H6
    Private Const WEBLIST_LST_FNENT As Integer = &H7
#End Region

#Region "メンバー変数"

    ''' <summary>
    ''' Parsed search result, one row per line of the result file. The grid, the check-box sync and
    ''' the cancel request all read this same table, and it is matched to grid rows through its no
    ''' key.
    ''' </summary>
    Private m_oDt As New dsAspTable.dtPrintManiExDataTable
    ''' <summary>
    ''' Web connection object. It is created in Load from m_iWeb, disposed in FormClosed, and
    ''' replaced for the length of a send when doSendYoyaku_ switches the connection kind.
    ''' </summary>
    Private m_cWeb As Cls_WebData
    ''' <summary>
    ''' Web kind passed to the Cls_WebData constructor. doSendYoyaku_ may change it for one send and
    ''' then restore it.
    ''' </summary>
    Private m_iWeb As Integer = 0
    ''' <summary>
    ''' Zero opens the batch-cancel mode. Any other value opens the check view, preselects the combo
    ''' item with that value and, in SetDataRead_, takes part in deciding whether duplicate first
    ''' fields are skipped.
    ''' </summary>
    Private m_iKind As Integer = 0
    Private m_sDates As String = ""
    Private m_sDatee As String = ""
    ''' <summary>
    ''' When True, quantity and unit come only from final_trader. When False, the jwnet_code of the
    ''' row decides which quantity is shown.
    ''' </summary>
    Private m_bQuant As Boolean = False
    ''' <summary>
    ''' Together with m_iKind outside 0 to 2, True makes SetDataRead_ keep only the first line for
    ''' each value of the first field.
    ''' </summary>
    Private m_bPrint As Boolean = True
    ''' <summary>
    ''' True while DoFind_ runs. It makes dgvYoyaku_CellValueChanged ignore the cell changes caused
    ''' by rebuilding the grid.
    ''' </summary>
    Private m_bFind As Boolean = False
#End Region

#Region "コントロールプロパティ等"
    ''' <summary>
    ''' Ｗｅｂ区分設定
    ''' </summary>
    Public WriteOnly Property SetWebKbn() As Integer
        Set(ByVal Value As Integer)
            m_iWeb = Value
        End Set
    End Property
    ''' <summary>
    ''' ユーザーＩＤ設定
    ''' </summary>
    Public WriteOnly Property SetUserID() As Integer
        Set(ByVal Value As Integer)
            ' Writes to the application-wide My.Settings rather than to a field of this form, so
            ' the value outlives the form.
            My.Settings.UserID = Value
        End Set
    End Property
    ''' <summary>
    ''' 種別設定
    ''' </summary>
    Public WriteOnly Property SetKind() As Integer
        Set(ByVal Value As Integer)
            m_iKind = Value
        End Set
    End Property
    ''' <summary>
    ''' 日付（開始）設定
    ''' </summary>
    Public WriteOnly Property SetDateSta() As String
        Set(ByVal Value As String)
            m_sDates = Value
        End Set
    End Property
    ''' <summary>
    ''' 日付（終了）設定
    ''' </summary>
    Public WriteOnly Property SetDateEnd() As String
        Set(ByVal Value As String)
            m_sDatee = Value
        End Set
    End Property
    ''' <summary>
    ''' 数量出力設定
    ''' </summary>
    Public WriteOnly Property SetQuant() As Boolean
        Set(ByVal Value As Boolean)
            m_bQuant = Value
        End Set
    End Property
    ''' <summary>
    ''' 印刷対象設定
    ''' </summary>
    Public WriteOnly Property SetPrint() As Boolean
        Set(ByVal Value As Boolean)
            m_bPrint = Value
        End Set
    End Property
#End Region

#Region "フォームクライアントの書式設定とイベント処理"
    ''' <summary>
    ''' フォーム破棄時
    ''' </summary>
    ''' <param name="sender">イベント発行元オブジェクト</param>
    ''' <param name="e">イベント一覧(マウス位置、クリック有無、ホイールの回転数等)</param>
    ''' <remarks></remarks>
    Private Sub frmWebList_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim pos As New CFormPosEx                                                 ' フォーム座標クラス
        Dim path As String                                                      ' Ｗｅｂ検索結果ファイルパス

        ' Fixed folder, the same one SetDataRead_ reads from. The result file is removed when the
        ' form closes so that a later open cannot show stale results.
        path = "C:\Soft\RALBETO\Dat\Web\" & WEBLIST_FILE                            ' ファイルパス
        If System.IO.File.Exists(path) = True Then
            System.IO.File.Delete(path)
        End If

        pos.Save(Me)

        ' m_cWeb is always assigned in Load, and doSendYoyaku_ only swaps it for a new instance,
        ' so it is set here whenever Load has run.
        m_cWeb.Dispose()
    End Sub
    ''' <summary>
    ''' フォーム読込み時
    ''' </summary>
    ''' <param name="sender">イベント発行元オブジェクト</param>
    ''' <param name="e">イベント一覧(マウス位置、クリック有無、ホイールの回転数等)</param>
    ''' <remarks></remarks>
    Private Sub frmWebList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection must be created before the combo, grid and search steps, because DoFind_
        ' and the title both read m_cWeb. The saved position is restored after the grid is set up.
        Dim pos As New CFormPosEx                                                 ' フォーム座標クラス

        m_cWeb = New Cls_WebData(m_iWeb)
        If m_iKind = 0 Then
            ' In batch mode, the system title from AspKbn is appended to the title set in the
            ' designer. In check view, the title is replaced by a fixed text plus that system
            ' title.
            Me.Text = Me.Text & CWebUtl.SystemTitle(m_cWeb.AspKbn)
        Else
            Me.Text = "ＡＳＰチェックビュー" + CWebUtl.SystemTitle(m_cWeb.AspKbn)
        End If

        Call SetCombo_()                                                        ' コンボボックス設定
        Call SetDataGridView_()                                                 ' データグリッドビュー設定

        If pos.Move(Me) = False Then                                            ' フォーム座標復元
            Call pos.CenterWindow(Me, Nothing, 0, 0)                            ' フォーム座標初期化（中央表示）
        End If

        If m_iKind = 0 Then
            ' An index of 0 or below counts as no kind chosen everywhere in this form. Batch mode
            ' therefore defaults to index 1 so that a search and a send are possible at once.
            If Me.cmbKind.SelectedIndex <= 0 Then
                Me.cmbKind.SelectedIndex = 1
            End If
            Me.btnFind.Visible = True
            Me.btnSend.Visible = True
        Else
            Me.btnFind.Visible = False
            Me.btnSend.Visible = False
            ' Selects the combo item whose Value matches m_iKind. Example: m_iKind 3 selects the
            ' item with Value 3, which is the error list.
            Me.cmbKind.SelectedIndex = Me.cmbKind.FindString(m_iKind.ToString, -1, GrapeCity.Win.Input.TargetMember.Value)
            ' The start date is used only for the transfer list. A non-empty string goes through
            ' CDate, so it must be a parseable date.
            If m_sDates = "" Then
                Me.dteTrans.Text = ""
            Else
                Me.dteTrans.Value = CDate(m_sDates)
            End If

            Me.Cursor = Cursors.WaitCursor
            ' The check view has no Find button, so a search that fails or finds nothing closes
            ' the form straight away. The no-data message has already been shown by DoFind_.
            If Me.DoFind_(True) = False Then
                Me.Cursor = Cursors.Default
                Me.Close()
                Exit Sub
            End If
            Me.Cursor = Cursors.Default

        End If
        ' When RALBETO_USER matches, the hidden filter controls are shown and sending is enabled in
        ' either mode.
        If CSmsdb.GetEnvironmentVariable("RALBETO_USER") = "QWERT" Then
            Me.btnFind.Visible = True
            Me.btnSend.Visible = True
            Me.btnSend.Enabled = True
            Me.Label6.Visible = True
            Me.cmbKind.Visible = True
            Me.Label1.Visible = True
            Me.dteTrans.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' フォームリサイズ時
    ''' </summary>
    ''' <param name="sender">イベント発行元オブジェクト</param>
    ''' <param name="e">イベント一覧(マウス位置、クリック有無、ホイールの回転数等)</param>
    ''' <remarks></remarks>
    Private Sub frmWebList_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Example: an 800×600 form gives a 763×471 grid.
        Me.dgvYoyaku.Width = Me.Size.Width - WEBLIST_WIDTH
        Me.dgvYoyaku.Height = Me.Size.Height - WEBLIST_HEIGHT

    End Sub
    ''' <summary>
    ''' データ抽出クリック時
    ''' </summary>
    ''' <param name="sender">イベント発行元オブジェクト</param>
    ''' <param name="e">イベント一覧(マウス位置、クリック有無、ホイールの回転数等)</param>
    ''' <remarks></remarks>
    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Me.Cursor = Cursors.WaitCursor
        ' The result is ignored here, because DoFind_ shows its own messages and leaves the grid
        ' empty when nothing was found.
        Me.DoFind_(True)                                                        ' データ抽出
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' データ送信クリック時
    ''' </summary>
    ''' <param name="sender">イベント発行元オブジェクト</param>
    ''' <param name="e">イベント一覧(マウス位置、クリック有無、ホイールの回転数等)</param>
    ''' <remarks></remarks>
    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        Me.Cursor = Cursors.WaitCursor
        ' The cancel flow shows its own confirmation, sends the request and searches again; the
        ' wait cursor covers the server round trip.
        Call doSendYoyaku_()
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' 閉じるボタンクリック時
    ''' </summary>
    ''' <param name="sender">イベント発行元オブジェクト</param>
    ''' <param name="e">イベント一覧(マウス位置、クリック有無、ホイールの回転数等)</param>
    ''' <remarks></remarks>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Call Me.Close()                                                         ' 終了
    End Sub

    Private Sub dgvYoyaku_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvYoyaku.CellContentClick

    End Sub

    Private Sub dgvYoyaku_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvYoyaku.CellValueChanged
        Dim dr As DataGridViewRow
        Dim iNo As Integer
        ' Skipped while DoFind_ is clearing and refilling the grid, because m_oDt is being rebuilt
        ' at the same time.
        If m_bFind = True Then Exit Sub
        If e.RowIndex <> -1 AndAlso m_oDt IsNot Nothing AndAlso m_oDt.Count <> 0 Then
            With CType(sender, DataGridView)

                dr = .Rows(e.RowIndex)
                ' Grid rows are matched to data rows through the hidden No cell, not by position,
                ' so sorting the grid does not break the link.
                iNo = dr.Cells("No").Value
                ' Copies the check box into m_oDt. doSendYoyaku_ reads bClear only from m_oDt, so
                ' a tick must reach this line to be sent.
                m_oDt.FindByno(iNo).bClear = dr.Cells("bClear").Value

            End With
        End If
    End Sub

    Private Sub dgvYoyaku_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvYoyaku.CurrentCellDirtyStateChanged
        Dim dgv As DataGridView = CType(sender, DataGridView)
        ' For a first-column cell, the edit is committed as soon as it is dirty. CellValueChanged
        ' then fires on the click itself instead of when the cell loses focus, so m_oDt is up to
        ' date before Send.
        If dgv.CurrentCellAddress.X = 0 AndAlso dgv.IsCurrentCellDirty = True Then
            dgv.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If

    End Sub

    Private Sub cmbKind_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKind.SelectedIndexChanged
        With CType(sender, GrapeCity.Win.Input.Combo)
            ' Index 0 or below is the no-kind state, so the controls keep their current state.
            If .SelectedIndex <= 0 Then Exit Sub
            ' Only the reservation list can be cancelled, so Send is enabled for it alone. The
            ' transfer list is the only kind that needs the date picker.
            Select Case CType(CType(.SelectedItem, GrapeCity.Win.Input.ListItemBase).Value, Integer)
                Case WEBLIST_LST_RESEV
                    Me.dteTrans.Enabled = False
                    Me.dteTrans.SingleBorderColor = Color.DarkGray
                    Me.btnSend.Enabled = True
                Case WEBLIST_LST_TRANS
                    Me.dteTrans.Enabled = True
                    Me.dteTrans.SingleBorderColor = Color.SteelBlue
                    Me.btnSend.Enabled = False
                Case WEBLIST_LST_ERR
                    Me.dteTrans.Enabled = False
                    Me.dteTrans.SingleBorderColor = Color.DarkGray
                    Me.btnSend.Enabled = False
            End Select

        End With
    End Sub
#End Region

#Region "プライベート関数"

    ''' <summary>
    ''' コンボボックス設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetCombo_()
    End Sub
    ''' <summary>
    ''' データグリッドビュー設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataGridView_()

        ' The column stays visible while the many columns to its right are scrolled. Multi-select
        ' is allowed only in batch mode, where selected rows are what Send cancels.
        Me.dgvYoyaku.Columns.Item("m_no").Frozen = True                         ' マニフェスト番号を固定する                 
        If m_iKind = 0 Then
            Me.dgvYoyaku.MultiSelect = True
        Else
            Me.dgvYoyaku.MultiSelect = False
        End If
    End Sub
    ''' <summary>
    ''' 予約一覧データ抽出
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function DoFind_(ByVal bMsg As Boolean) As Boolean
        ' Returns True only when the result file exists and is longer than 2 bytes. Every early
        ' exit goes through DoFind_Exit so that m_bFind is reset.
        DoFind_ = False
        Dim sBase As String                                                                 ' データ格納パス名
        Dim sInput As String                                                                ' 入力値
        Dim sPath As String                                                                 ' ファイルパス名
        Dim sFileName As String                                                             ' ファイル名
        Dim iKind As Integer

        m_bFind = True
        If cmbKind.SelectedIndex > 0 Then
            ' The third MaintenanceEx argument is True only when the reservation list (Value 1) is
            ' searched in a check view opened with kind 1. Any False result from MaintenanceEx
            ' ends the search before the grid is touched.
            iKind = cmbKind.SelectedItem.Value
            If iKind = 1 Then
                If m_iKind = 1 Then
                    If m_cWeb.MaintenanceEx(True, True, True, False) = False Then GoTo DoFind_Exit
                Else
                    If m_cWeb.MaintenanceEx(True, True, False, False) = False Then GoTo DoFind_Exit
                End If
            Else
                If m_cWeb.MaintenanceEx(True, True, False, False) = False Then GoTo DoFind_Exit
            End If

        End If

        ' The transfer list needs a date. This check runs after MaintenanceEx, so that call has
        ' already been made when the message appears.
        If cmbKind.SelectedIndex > 0 AndAlso CType(cmbKind.SelectedItem.Value, Integer) = WEBLIST_LST_TRANS AndAlso Me.dteTrans.Value Is Nothing Then
            MessageBox.Show("正しい日付が選択されていません。", WEBLIST_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            GoTo DoFind_Exit
        End If
        sBase = ""
        sInput = ""
        sPath = ""
        sFileName = ""
        ' The grid and m_oDt are cleared before the service call, so a failed or empty search
        ' leaves nothing to cancel.
        If Me.dgvYoyaku.RowCount > 0 Then
            Me.dgvYoyaku.Rows.Clear()
        End If
        m_oDt.Clear()
        ' Example: RALBETO ID 123 on computer PC01 gives "RALBETO_ASP_123_PC01_YoyakuList.dat".
        sFileName = "RALBETO_ASP_" & m_cWeb.Get_RalbetoID & "_" & My.Computer.Name & "_YoyakuList.dat" ' ファイル名
        sPath = m_cWeb.GetSanpaiLocalTextPath                                   ' データ格納パス名
        ' An old result file is removed first, so a search that writes nothing cannot be mistaken
        ' for a fresh result.
        If System.IO.File.Exists(sPath & WEBLIST_FILE) Then
            System.IO.File.Delete(sPath & WEBLIST_FILE)
        End If

        ' The first argument of EdiYoyakuList is 1 for the reservation list, 2 for the transfer
        ' list and 3 for the error list, following the WEBLIST_LST codes. Only the transfer list
        ' passes a base date, in yyyy/MM/dd form.
        If cmbKind.SelectedIndex > 0 Then
            Select Case CType(CType(cmbKind.SelectedItem, GrapeCity.Win.Input.ListItemBase).Value, Integer)
                Case WEBLIST_LST_RESEV
                    m_cWeb.EdiYoyakuList(1, sBase, sInput, sFileName)            ' 予約一覧機能呼び出し
                Case WEBLIST_LST_TRANS
                    sBase = dteTrans.Value.ToString("yyyy/MM/dd")
                    m_cWeb.EdiYoyakuList(2, sBase, sInput, sFileName)            ' 予約一覧機能呼び出し
                Case WEBLIST_LST_ERR
                    m_cWeb.EdiYoyakuList(3, sBase, sInput, sFileName)            ' 予約一覧機能呼び出し
                Case Else
                    MessageBox.Show("種別が正しく選択されていません。", WEBLIST_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    GoTo DoFind_Exit
            End Select
        Else
            ' With no kind selected, only an empty RALBETO_USER falls back to the reservation list.
            ' Any other user gets the message instead.
            If CSmsdb.GetEnvironmentVariable("RALBETO_USER") = "" Then
                m_cWeb.EdiYoyakuList(1, sBase, sInput, sFileName)            ' 予約一覧機能呼び出し
            Else
                MessageBox.Show("種別が正しく選択されていません。", WEBLIST_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)
                GoTo DoFind_Exit
            End If
        End If
        ' A file of 2 bytes or less counts as empty. Example: a file holding only CR LF gives no
        ' rows and the no-data message.
        If System.IO.File.Exists(sPath & WEBLIST_FILE) = True AndAlso New FileInfo(sPath & WEBLIST_FILE).Length > 2 Then
            SetDataRead_(m_oDt)
            SetDataGridView_(m_oDt)
            DoFind_ = True
        ElseIf bMsg Then
            MessageBox.Show("抽出対象データがありませんでした。", WEBLIST_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
DoFind_Exit:
        m_bFind = False
    End Function

    ''' <summary>
    ''' Builds one cancel request from every row whose bClear is set in m_oDt and posts it to the
    ''' ASP server. On success it searches again so that cancelled rows drop out of the list.
    ''' </summary>
    Private Sub doSendYoyaku_()
        Dim dr As dsAspTable.dtPrintManiExRow = Nothing
        Dim iWeb As Integer = m_iWeb
        Dim sRet As String = ""
        Dim sUri As String = ""
        Dim sData As String = ""

        ' When RALBETO_USER matches, AspKbn is 1 and the RALBETO ID is below 900000000, the connection is
        ' switched to web kind 8 for this send only. iWeb holds the original kind so it can be
        ' restored below.
        If CSmsdb.GetEnvironmentVariable("RALBETO_USER") = "QWERT" AndAlso _
            m_cWeb.AspKbn = 1 AndAlso m_cWeb.Get_RalbetoID < 900000000 Then
            m_cWeb.Dispose()
            m_cWeb = New Cls_WebData(8)
            m_iWeb = 8
        End If
        ' The connection switch above has already happened when this question appears. The restore
        ' block at the end still runs if the user answers No.
        If MessageBox.Show("選択されている行すべてのＪＷＮＥＴ送信予約を取消しします。" & vbCrLf & _
                           "よろしいですか？" & vbCrLf & vbCrLf & _
                           "一度取消しした送信予約は、元に戻せません。" & vbCrLf & _
                           "マニフェスト入力画面より、送信予約を入れなおしてください。", WEBLIST_MSG_TITLE, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

            ' Setting the cell raises CellValueChanged, which copies the tick into m_oDt. Rows
            ' ticked earlier but not selected now stay ticked and are sent as well.
            For Each r As DataGridViewRow In Me.dgvYoyaku.SelectedRows
                r.Cells("bClear").Value = True
            Next
            sUri = m_cWeb.GetAspServer & "/removeat.php"
            ' Example: ticked rows with yoyaku_id 10 and 12 give the body "no=10,12". The order
            ' follows m_oDt, which is the order of the lines in the file.
            For Each dr In m_oDt
                If dr.bClear Then
                    If sData = "" Then
                        sData = "no=" & dr.yoyaku_id.ToString
                    Else
                        sData = sData & "," & dr.yoyaku_id.ToString
                    End If
                End If
            Next

            ' Nothing ticked and nothing selected means no request is sent.
            If sData.Length = 0 Then
                MessageBox.Show("取消しをしていません。", WEBLIST_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else

                ' The body is sent EUC-JP encoded. Any text returned in sRet is treated as an
                ' error message.
                m_cWeb.DirectPhpOpenEnc(sUri, sData, sRet, "EUC-JP", Nothing, Nothing)

                ' An empty reply counts as success. In that case the list is searched again
                ' without the no-data message, and only then is the success message shown.
                If sRet.Length > 0 Then
                    MessageBox.Show(sRet, WEBLIST_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Else
                    DoFind_(False)      ' データ抽出
                    MessageBox.Show("送信予約を取り消しました。", WEBLIST_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        End If
        ' Puts back the original connection whenever AspKbn differs from the saved web kind. This
        ' also happens when the user cancelled the question.
        If CSmsdb.GetEnvironmentVariable("RALBETO_USER") = "QWERT" AndAlso _
            m_cWeb.AspKbn <> iWeb Then
            m_cWeb.Dispose()
            m_cWeb = New Cls_WebData(iWeb)
            m_iWeb = iWeb
        End If

    End Sub

    ''' <summary>
    ''' Enables the input controls for a list kind given by number. It skips cmbReport, buttons,
    ''' labels and grids, and first clears the three date controls to a single space with a blue
    ''' border.
    ''' </summary>
    Private Sub DoEnabled_(ByVal iKbn As Integer)
        Dim ctrl As Control
        For Each ctrl In Me.Controls
            If ctrl.Name.ToLower <> "cmbreport" AndAlso _
                Not (TypeOf ctrl Is Button OrElse TypeOf ctrl Is Label OrElse TypeOf ctrl Is DataGridView) Then
                Select Case ctrl.Name.ToLower

                    ' These three names are cast to the GrapeCity Date control, so a control with
                    ' one of these names must be of that type.
                    Case "dtetrans", "dtemdatesta", "dtemdateend"
                        CType(ctrl, GrapeCity.Win.Input.Date).SingleBorderColor = Color.SteelBlue
                        ctrl.Text = " "
                End Select
                ' Kind 0 enables every control it touches. Kinds 1 and 2 keep the quantity box,
                ' and kind 2 also keeps the transfer date. Kind 3 keeps only the print box.
                Select Case iKbn
                    Case 0
                        ctrl.Enabled = True
                    Case 1
                        Select Case ctrl.Name.ToLower
                            Case "chkquant"
                                ctrl.Enabled = True
                            Case "dtemdatesta", "dtemdateend", "dtetrans"
                                ctrl.Enabled = False
                                CType(ctrl, GrapeCity.Win.Input.Date).SingleBorderColor = Color.DarkGray
                            Case Else
                                ctrl.Enabled = False
                        End Select
                    Case 2
                        Select Case ctrl.Name.ToLower
                            Case "chkquant", "dtetrans"
                                ctrl.Enabled = True
                            Case "dtemdatesta", "dtemdateend"
                                ctrl.Enabled = False
                                CType(ctrl, GrapeCity.Win.Input.Date).SingleBorderColor = Color.DarkGray
                            Case Else
                                ctrl.Enabled = False
                        End Select
                    Case 3
                        Select Case ctrl.Name.ToLower
                            Case "chkprint"
                                ctrl.Enabled = True
                            Case "dtemdatesta", "dtemdateend", "dtetrans"
                                ctrl.Enabled = False
                                CType(ctrl, GrapeCity.Win.Input.Date).SingleBorderColor = Color.DarkGray
                            Case Else
                                ctrl.Enabled = False
                        End Select

                    ' Kinds 4 to 7 use the start and end dates with both check boxes, and disable
                    ' the transfer date.
                    Case 4 To 7
                        Select Case ctrl.Name.ToLower
                            Case "dtemdatesta", "dtemdateend", "chkprint", "chkquant"
                                ctrl.Enabled = True
                            Case "dtetrans"
                                CType(ctrl, GrapeCity.Win.Input.Date).SingleBorderColor = Color.DarkGray
                                ctrl.Enabled = False
                            Case Else
                                ctrl.Enabled = False
                        End Select
                    ' A kind outside 0 to 7 leaves every control it touches disabled.
                    Case Else
                        ctrl.Enabled = False
                End Select
            End If
        Next
    End Sub

    ''' <summary>
    ''' Parses the EUC-JP result file into dt, one row per line. Field i is written into column i of
    ''' the table, so the field order in the file must match the column order of the table.
    ''' </summary>
    Private Sub SetDataRead_(ByRef dt As dsAspTable.dtPrintManiExDataTable)
        ' The same fixed path that FormClosed deletes. If the file is missing, dt is left
        ' unchanged.
        Dim sFileName As String = "C:\Soft\RALBETO\Dat\Web\" & WEBLIST_FILE
        Dim dr As dsAspTable.dtPrintManiExRow
        Dim i As Integer = 0
        Dim sValues As String()
        Dim oReader As StreamReader = Nothing
        ' Holds the first-field values already seen. It is used only for the duplicate filter
        ' below.
        Dim list As New List(Of Integer)

        If System.IO.File.Exists(sFileName) = False Then
            Exit Sub
        End If

        Try
            oReader = New StreamReader(sFileName, System.Text.Encoding.GetEncoding("euc-jp"))
            ' Cleared only after the reader has opened the file, so an open failure keeps the old
            ' rows.
            dt.Clear()
            Do While oReader.Peek <> -1                             ' ファイル終端までループ
                ' Fields are split on every comma, with no quoting, so a field that holds a comma
                ' shifts all later fields by one column.
                sValues = oReader.ReadLine.Split(",")
                dr = dt.NewdtPrintManiExRow
                For i = 0 To sValues.GetLength(0) - 1
                    ' An empty field is skipped, and its column keeps the default of the new row.
                    If sValues(i) IsNot Nothing AndAlso sValues(i).Length > 0 Then
                        ' For a kind below 0 or above 2 with m_bPrint set, a line whose first
                        ' field repeats an earlier one is dropped entirely. Continue Do leaves the
                        ' row unadded. The field is converted to Integer for the comparison.
                        If (m_iKind < 0 OrElse m_iKind > 2) AndAlso i = 0 AndAlso m_bPrint = True Then
                            If list.IndexOf(sValues(i)) > -1 Then
                                Continue Do
                            Else
                                list.Add(sValues(i))
                            End If
                        End If
                        ' The value is converted according to the column's data type. In a boolean
                        ' column, only the exact text t becomes True. Dates that IsDate rejects
                        ' become DBNull, and other types take the text as it stands.
                        Select Case dt.Columns(i).DataType.Name.ToLower                                     ' データ型
                            Case "boolean"
                                If sValues(i) = "t" Then
                                    dr.Item(i) = True
                                Else
                                    dr.Item(i) = False
                                End If
                            Case "datetime"
                                If sValues(i) IsNot Nothing AndAlso IsDate(sValues(i)) Then
                                    dr.Item(i) = CDate(sValues(i))
                                Else
                                    dr.Item(i) = DBNull.Value
                                End If
                            Case Else
                                dr.Item(i) = sValues(i)
                        End Select
                    End If
                Next
                ' Each line that gets this far adds exactly one row, even if every field in it was
                ' empty.
                dt.Rows.Add(dr)



            Loop
        Catch ex As Exception
            ' Any read or conversion error ends the loop with a message. Rows added before the bad
            ' line remain in dt.
            MessageBox.Show(ex.Message, WEBLIST_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If oReader IsNot Nothing Then oReader.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Rebuilds dgvYoyaku from dt. Codes are turned into display names through CAsp and the helpers
    ''' below, and the parameterless overload is called at the end to reapply the frozen column and
    ''' the selection mode.
    ''' </summary>
    Private Sub SetDataGridView_(ByVal dt As dsAspTable.dtPrintManiExDataTable)
        Dim dr As dsAspTable.dtPrintManiExRow = Nothing
        With Me.dgvYoyaku
            Dim row As DataGridViewRow = Nothing
            Dim i As Integer = 0
            ' データグリッドビューの行をクリアする     
            For i = 0 To .Rows.Count - 1
                .Rows.RemoveAt(0)
            Next

            ' Each data row is appended and then filled through the last grid row, so the grid
            ' order matches the table order.
            For Each dr In dt
                .Rows.Add()
                row = .Rows(.RowCount - 1)
                row.Cells("No").Value = dr.no
                row.Cells("bClear").Value = dr.bClear

                ' m_kbn 1, 2 and 3 get a fixed label, and any other value gives an empty cell.
                Select Case dr.m_kbn
                    Case 1
                        row.Cells("m_kbn_name").Value = "直行"
                    Case 2
                        row.Cells("m_kbn_name").Value = "積替"
                    Case 3
                        row.Cells("m_kbn_name").Value = "建設"
                    Case Else
                        row.Cells("m_kbn_name").Value = ""
                End Select
                row.Cells("jwnet_code").Value = dr.jwnet_code
                row.Cells("jwnet_code_name").Value = GetJwnetCodeName_(dr)
                row.Cells("key_num").Value = dr.key_num
                row.Cells("m_no").Value = dr.m_no
                row.Cells("kind_name").Value = CAsp.GetM101(dr.kind_code, 1)
                row.Cells("name_name").Value = CAsp.GetM102(dr.kind_code, dr.name_code, 1)
                row.Cells("quant").Value = GetJwnetQuant_(dr)
                row.Cells("un_name").Value = GetJwnetUnName_(dr)
                ' Only these five fields are checked for null. A null one leaves its cell empty,
                ' and dates are shown as yyyy/MM/dd.
                If dr.Isco_codeNull = False Then row.Cells("co_name").Value = CAsp.GetM13(dr.co_code, 1)
                If dr.Issh_codeNull = False Then row.Cells("sh_name").Value = CAsp.GetM131(dr.co_code, dr.sh_code, 1)
                If dr.Ism_dateNull = False Then row.Cells("m_date").Value = dr.m_date.ToString("yyyy/MM/dd")
                If dr.Ist1_dateNull = False Then row.Cells("t_date").Value = dr.t1_date.ToString("yyyy/MM/dd")
                If dr.Iss_dateNull = False Then row.Cells("s_date").Value = dr.s_date.ToString("yyyy/MM/dd")
                If dr.Isss_dateNull = False Then row.Cells("ss_date").Value = dr.ss_date.ToString("yyyy/MM/dd")
                row.Cells("h_name").Value = CAsp.GetM01(dr.h_code, 2)
                row.Cells("j_name").Value = CAsp.GetM02(dr.h_code, dr.j_code, 2)
                row.Cells("h_tanto").Value = dr.shimei
                row.Cells("t_name").Value = CAsp.GetM03(dr.t1_code, 2)
                ' Here kukan is taken as a single section flag, 1, 2 or 4. Any other value leaves the
                ' transporter person blank.
                Select Case dr.kukan
                    Case 1
                        row.Cells("t_tanto").Value = dr.t1_tanto
                    Case 2
                        row.Cells("t_tanto").Value = dr.t2_tanto
                    Case 4
                        row.Cells("t_tanto").Value = dr.t3_tanto
                    Case 3
                        row.Cells("t_tanto").Value = ""
                    Case 5
                        row.Cells("t_tanto").Value = ""
                    Case Else
                        row.Cells("t_tanto").Value = ""
                End Select
                row.Cells("s_name").Value = CAsp.GetM05(dr.s_code, 2)
                row.Cells("sj_name").Value = CAsp.GetM06(dr.s_code, dr.sj_code, 2)
                row.Cells("s_tanto").Value = dr.s_tanto

            Next
        End With
        ' Rebuilding the rows does not change the column setup, but this keeps m_no frozen and
        ' MultiSelect matched to m_iKind.
        Call SetDataGridView_()
    End Sub
    ''' <summary>
    ''' Maps a JWNET code to a display name. For codes 0701, 1000 and 1100, kukan is read as a bit
    ''' mask in which 1, 2, 4, 8 and 16 stand for sections 1 to 5, and the set sections are joined
    ''' with "・". Example: code 1000 with kukan 5 (1+4) gives "運搬１・３新規登録", and kukan 0 gives
    ''' "運搬新規登録".
    ''' </summary>
    Private Function GetJwnetCodeName_(ByVal dr As dsAspTable.dtPrintManiExRow) As String
        GetJwnetCodeName_ = ""
        Select Case dr.jwnet_code
            Case "0501", "0503"
                GetJwnetCodeName_ = "排出新規登録"
            Case "0502", "0504"
                GetJwnetCodeName_ = "２次排出新規登録"
            Case "0601", "0605"
                GetJwnetCodeName_ = "排出修正登録"
            Case "0603", "0607"
                GetJwnetCodeName_ = "２次排出修正登録"
            Case "0701"
                GetJwnetCodeName_ = ""
                If (dr.kukan And 1) > 0 Then
                    If GetJwnetCodeName_ <> "" Then
                        GetJwnetCodeName_ = GetJwnetCodeName_ & "・"
                    End If
                    GetJwnetCodeName_ = GetJwnetCodeName_ & "１"
                End If
                If (dr.kukan And 2) > 0 Then
                    If GetJwnetCodeName_ <> "" Then
                        GetJwnetCodeName_ = GetJwnetCodeName_ & "・"
                    End If
                    GetJwnetCodeName_ = GetJwnetCodeName_ & "２"
                End If
                If (dr.kukan And 4) > 0 Then
                    If GetJwnetCodeName_ <> "" Then
                        GetJwnetCodeName_ = GetJwnetCodeName_ & "・"
                    End If
                    GetJwnetCodeName_ = GetJwnetCodeName_ & "３"
                End If
                If (dr.kukan And 8) > 0 Then
                    If GetJwnetCodeName_ <> "" Then
                        GetJwnetCodeName_ = GetJwnetCodeName_ & "・"
                    End If
                    GetJwnetCodeName_ = GetJwnetCodeName_ & "４"
                End If
                If (dr.kukan And 16) > 0 Then
                    If GetJwnetCodeName_ <> "" Then
                        GetJwnetCodeName_ = GetJwnetCodeName_ & "・"
                    End If
                    GetJwnetCodeName_ = GetJwnetCodeName_ & "５"
                End If
                GetJwnetCodeName_ = "運搬" & GetJwnetCodeName_ & "承認"
            Case "0702"
                GetJwnetCodeName_ = "処分承認"
            Case "0800"
                GetJwnetCodeName_ = "排出取消登録"
            Case "1000"
                GetJwnetCodeName_ = ""
                If (dr.kukan And 1) > 0 Then
                    If GetJwnetCodeName_ <> "" Then
                        GetJwnetCodeName_ = GetJwnetCodeName_ & "・"
                    End If
                    GetJwnetCodeName_ = GetJwnetCodeName_ & "１"
                End If
                If (dr.kukan And 2) > 0 Then
                    If GetJwnetCodeName_ <> "" Then
                        GetJwnetCodeName_ = GetJwnetCodeName_ & "・"
                    End If
                    GetJwnetCodeName_ = GetJwnetCodeName_ & "２"
                End If
                If (dr.kukan And 4) > 0 Then
                    If GetJwnetCodeName_ <> "" Then
                        GetJwnetCodeName_ = GetJwnetCodeName_ & "・"
                    End If
                    GetJwnetCodeName_ = GetJwnetCodeName_ & "３"
                End If
                If (dr.kukan And 8) > 0 Then
                    If GetJwnetCodeName_ <> "" Then
                        GetJwnetCodeName_ = GetJwnetCodeName_ & "・"
                    End If
                    GetJwnetCodeName_ = GetJwnetCodeName_ & "４"
                End If
                If (dr.kukan And 16) > 0 Then
                    If GetJwnetCodeName_ <> "" Then
                        GetJwnetCodeName_ = GetJwnetCodeName_ & "・"
                    End If
                    GetJwnetCodeName_ = GetJwnetCodeName_ & "５"
                End If
                GetJwnetCodeName_ = "運搬" & GetJwnetCodeName_ & "新規登録"
            Case "1100"
                GetJwnetCodeName_ = ""
                If (dr.kukan And 1) > 0 Then
                    If GetJwnetCodeName_ <> "" Then
                        GetJwnetCodeName_ = GetJwnetCodeName_ & "・"
                    End If
                    GetJwnetCodeName_ = GetJwnetCodeName_ & "１"
                End If
                If (dr.kukan And 2) > 0 Then
                    If GetJwnetCodeName_ <> "" Then
                        GetJwnetCodeName_ = GetJwnetCodeName_ & "・"
                    End If
                    GetJwnetCodeName_ = GetJwnetCodeName_ & "２"
                End If
                If (dr.kukan And 4) > 0 Then
                    If GetJwnetCodeName_ <> "" Then
                        GetJwnetCodeName_ = GetJwnetCodeName_ & "・"
                    End If
                    GetJwnetCodeName_ = GetJwnetCodeName_ & "３"
                End If
                If (dr.kukan And 8) > 0 Then
                    If GetJwnetCodeName_ <> "" Then
                        GetJwnetCodeName_ = GetJwnetCodeName_ & "・"
                    End If
                    GetJwnetCodeName_ = GetJwnetCodeName_ & "４"
                End If
                If (dr.kukan And 16) > 0 Then
                    If GetJwnetCodeName_ <> "" Then
                        GetJwnetCodeName_ = GetJwnetCodeName_ & "・"
                    End If
                    GetJwnetCodeName_ = GetJwnetCodeName_ & "５"
                End If
                GetJwnetCodeName_ = "運搬" & GetJwnetCodeName_ & "修正登録"
            Case "1200"
                GetJwnetCodeName_ = "排出承認"
            Case "1300"
                ' Unlike the codes above, cancellation code 1300 needs exactly one section bit. A
                ' combination such as kukan 3 gives an empty name.
                Select Case dr.kukan
                    Case 1
                        GetJwnetCodeName_ = "運搬１取消登録"
                    Case 2
                        GetJwnetCodeName_ = "運搬２取消登録"
                    Case 4
                        GetJwnetCodeName_ = "運搬３取消登録"
                    Case 8
                        GetJwnetCodeName_ = "運搬４取消登録"
                    Case 16
                        GetJwnetCodeName_ = "運搬５取消登録"
                    Case Else
                        GetJwnetCodeName_ = ""
                End Select
            Case "1500"
                GetJwnetCodeName_ = "処分新規登録"
            Case "1600"
                GetJwnetCodeName_ = "処分修正登録"
            Case "1800"
                GetJwnetCodeName_ = "処分取消登録"
            Case "2000"
                GetJwnetCodeName_ = "最終処分登録"
            Case "2100"
                GetJwnetCodeName_ = "最終処分取消"
            Case Else
                GetJwnetCodeName_ = ""
        End Select

    End Function
    ''' <summary>
    ''' Chooses which stage's quantity to show and formats it with at least one decimal and at most
    ''' three. Examples: 2 gives "2.0", 1234.5 gives "1,234.5", and 1234.5678 is rounded to
    ''' "1,234.568".
    ''' </summary>
    Private Function GetJwnetQuant_(ByVal dr As dsAspTable.dtPrintManiExRow) As String
        GetJwnetQuant_ = ""
        ' With m_bQuant set, final_trader alone picks the stage: 1 is discharge, 2 to 4 are
        ' transport sections 1 to 3, and 5 is disposal. Other values give an empty string.
        If m_bQuant Then
            Select Case dr.final_trader
                Case 1
                    GetJwnetQuant_ = dr.h_quant.ToString("#,##0.0##")
                Case 2
                    GetJwnetQuant_ = dr.t1_quant.ToString("#,##0.0##")
                Case 3
                    GetJwnetQuant_ = dr.t2_quant.ToString("#,##0.0##")
                Case 4
                    GetJwnetQuant_ = dr.t3_quant.ToString("#,##0.0##")
                Case 5
                    GetJwnetQuant_ = dr.s_quant.ToString("#,##0.0##")
                Case Else
                    GetJwnetQuant_ = ""
            End Select
        Else
            ' Without m_bQuant, the JWNET code picks the stage. Codes 0503, 0504, 0605 and 0607
            ' are not listed here, so they fall through to the final_trader choice below.
            Select Case dr.jwnet_code
                Case "0501", "0502", "0601", "0603", "0800"
                    GetJwnetQuant_ = dr.h_quant.ToString("#,##0.0##")
                Case "1000", "1100", "1300"
                    ' Only a single bit for sections 1 to 3 selects a quantity. Combined sections
                    ' and sections 4 and 5 give an empty string.
                    Select Case dr.kukan
                        Case 1
                            GetJwnetQuant_ = dr.t1_quant.ToString("#,##0.0##")
                        Case 2
                            GetJwnetQuant_ = dr.t2_quant.ToString("#,##0.0##")
                        Case 4
                            GetJwnetQuant_ = dr.t3_quant.ToString("#,##0.0##")
                        Case 3
                            GetJwnetQuant_ = ""
                        Case 5
                            GetJwnetQuant_ = ""
                        Case Else
                            GetJwnetQuant_ = ""
                    End Select
                ' The disposal codes always use the disposal quantity.
                Case "1500", "1600", "1800"
                    GetJwnetQuant_ = dr.s_quant.ToString("#,##0.0##")
                Case Else
                    Select Case dr.final_trader
                        Case 1
                            GetJwnetQuant_ = dr.h_quant.ToString("#,##0.0##")
                        Case 2
                            GetJwnetQuant_ = dr.t1_quant.ToString("#,##0.0##")
                        Case 3
                            GetJwnetQuant_ = dr.t2_quant.ToString("#,##0.0##")
                        Case 4
                            GetJwnetQuant_ = dr.t3_quant.ToString("#,##0.0##")
                        Case 5
                            GetJwnetQuant_ = dr.s_quant.ToString("#,##0.0##")
                        Case Else
                            GetJwnetQuant_ = ""
                    End Select
            End Select
        End If
    End Function
    ''' <summary>
    ''' Picks the unit code with the same rules as GetJwnetQuant_ and looks up its name through
    ''' CAsp.GetM12, so the quantity and unit columns always come from the same stage.
    ''' </summary>
    Private Function GetJwnetUnName_(ByVal dr As dsAspTable.dtPrintManiExRow) As String
        GetJwnetUnName_ = ""
        ' Same final_trader choice as the quantity when m_bQuant is set.
        If m_bQuant Then
            Select Case dr.final_trader
                Case 1
                    GetJwnetUnName_ = CAsp.GetM12(dr.h_un_code, 1)
                Case 2
                    GetJwnetUnName_ = CAsp.GetM12(dr.t1_un_code, 1)
                Case 3
                    GetJwnetUnName_ = CAsp.GetM12(dr.t2_un_code, 1)
                Case 4
                    GetJwnetUnName_ = CAsp.GetM12(dr.t3_un_code, 1)
                Case 5
                    GetJwnetUnName_ = CAsp.GetM12(dr.s_un_code, 1)
                Case Else
                    GetJwnetUnName_ = ""
            End Select
        Else
            ' Same code-based choice as the quantity when m_bQuant is not set, including the empty
            ' result for combined sections.
            Select Case dr.jwnet_code
                Case "0501", "0502", "0601", "0603", "0800"
                    GetJwnetUnName_ = CAsp.GetM12(dr.h_un_code, 1)
                Case "1000", "1100", "1300"
                    Select Case dr.kukan
                        Case 1
                            GetJwnetUnName_ = CAsp.GetM12(dr.t1_un_code, 1)
                        Case 2
                            GetJwnetUnName_ = CAsp.GetM12(dr.t2_un_code, 1)
                        Case 4
                            GetJwnetUnName_ = CAsp.GetM12(dr.t3_un_code, 1)
                        Case 3
                            GetJwnetUnName_ = ""
                        Case 5
                            GetJwnetUnName_ = ""
                        Case Else
                            GetJwnetUnName_ = ""
                    End Select
                Case "1500", "1600", "1800"
                    GetJwnetUnName_ = CAsp.GetM12(dr.s_un_code, 1)
                Case Else
                    Select Case dr.final_trader
                        Case 1
                            GetJwnetUnName_ = CAsp.GetM12(dr.h_un_code, 1)
                        Case 2
                            GetJwnetUnName_ = CAsp.GetM12(dr.t1_un_code, 1)
                        Case 3
                            GetJwnetUnName_ = CAsp.GetM12(dr.t2_un_code, 1)
                        Case 4
                            GetJwnetUnName_ = CAsp.GetM12(dr.t3_un_code, 1)
                        Case 5
                            GetJwnetUnName_ = CAsp.GetM12(dr.s_un_code, 1)
                        Case Else
                            GetJwnetUnName_ = ""
                    End Select
            End Select
        End If
    End Function



#End Region

End Class
