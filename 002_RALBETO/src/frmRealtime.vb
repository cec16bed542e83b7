' Realtime window that asks the web server which manifest keys to list. It fills a grid from local
' msdata rows, falling back to msdataDel, and uploads the selected keys to the jwnet upload
' endpoint in groups of 30. The web-area code from SetWebKbn must be assigned before the form
' loads, because Load builds the shared Cls_WebData from it and every button and the timer then go
' through that object. Search fills the grid through DoUpdateGrid_, and sending clears it. The
' list and download buttons each reuse one child form, which FormClosed disposes along with the
' web object.
Imports Cls_WebData.cls_RalbetoWebUtl

Public Class frmRealtime
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Path appended to the ASP server address to fetch the comma-separated key list used by the
    ''' search button.
    ''' </summary>
    Const REALTIME_REPORT = "/manireport.php"

    ''' <summary>
    ''' Endpoint that receives groups of selected keys; the progress path below is polled by the
    ''' timer instead.
    ''' </summary>
    Const REALTIME_JWNETUP = "/jwnet/jwnet_up.php"
    Const REALTIME_PROGRESS = "/jwnet/jwnet_progress.php"
    ''' <summary>
    ''' Pixel margins subtracted from the form size in Resize to size the grid; for example, an 800
    ''' by 600 form gives a 763 by 465 grid.
    ''' </summary>
    Const REALTIME_WIDTH = 37
    Const REALTIME_HEIGHT = 135
    ''' <summary>
    ''' Web-area code passed to Cls_WebData in Load and forwarded to the child forms; it stays 0
    ''' unless SetWebKbn is set first.
    ''' </summary>
    Private m_iWeb As Integer = 0
    ''' <summary>
    ''' Created in Load and disposed in FormClosed, so it is Nothing until the form has loaded.
    ''' </summary>
    Private m_cWeb As Cls_WebData = Nothing
    ''' <summary>
    ''' Child windows are kept so the list and download buttons reuse one open instance each instead
    ''' of opening duplicates.
    ''' </summary>
    Private m_frmList As frmWebList
    Private m_frmDown As frmWebDownload

    '--------------------------------------------------------
    ' プロパティ： ＡＳＰ区分
    '-------------------------------------------------------- 
    Public WriteOnly Property SetWebKbn() As Integer
        Set(ByVal value As Integer)
            ' Must be set before Show, since the value is only read when Load constructs m_cWeb.
            m_iWeb = value
        End Set
    End Property

    '--------------------------------------------------------
    ' プロパティ： ユーザーＩＤ
    '-------------------------------------------------------- 
    Public WriteOnly Property SetUserID() As Integer
        Set(ByVal value As Integer)
            ' Writes straight into application settings rather than a field, so the value is seen
            ' by any code reading My.Settings.UserID.
            My.Settings.UserID = value
        End Set
    End Property

    '--------------------------------------------------------
    '   フォームイベント：終了時
    '--------------------------------------------------------
    '----------------------------------
    Private Sub frmRealtime_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Each child form is disposed only if it was created and is still alive; a child the user
        ' already closed is disposed and is skipped.
        If (Not m_frmList Is Nothing) AndAlso (Not m_frmList.IsDisposed) Then
            m_frmList.Dispose()
        End If
        If (Not m_frmDown Is Nothing) AndAlso (Not m_frmDown.IsDisposed) Then
            m_frmDown.Dispose()
        End If
        ' Position is saved before teardown so the next Load can restore it through
        ' CFormPosEx.Move.
        Call (New CFormPosEx).Save(Me)
        m_cWeb.Dispose()
        MyBase.Dispose()
    End Sub

    '--------------------------------------------------------
    '   フォームイベント：ロード
    '--------------------------------------------------------
    '----------------------------------
    Private Sub frmManiReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cFP As CFormPosEx
        ' The web object is built here, after any SetWebKbn call, and the title suffix depends on
        ' its AspKbn.
        m_cWeb = New Cls_WebData(m_iWeb)
        Text &= CWebUtl.SystemTitle(m_cWeb.AspKbn)
        ' コンボ設定
        Call SetComboKing.Bsec(cmbBumon)

        cFP = New CFormPosEx()
        ' When no saved position can be applied, Move returns False and the window is centred
        ' instead.
        If (Not cFP.Move(Me)) Then
            Call cFP.CenterWindow(Me, Nothing, 0, 0)
        End If
        ' The department and staff filters and the purge button are shown only when the RALBETO_USER
        ' environment variable equals this fixed value.
        If CSmsdb.GetEnvironmentVariable("RALBETO_USER") = "QWERT" Then
            Label2.Visible = True
            Label6.Visible = True
            cmbBumon.Visible = True
            cmbTanto.Visible = True
            btnDeleted.Visible = True
        End If
    End Sub

    Private Sub frmManiReport_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' The grid fills the form minus fixed margins, and the button row is then placed one top
        ' margin below the grid's bottom edge.
        dgvJwnetList.Width = Me.Size.Width - REALTIME_WIDTH
        dgvJwnetList.Height = Me.Size.Height - REALTIME_HEIGHT
        btnTrans.Top = dgvJwnetList.Location.Y + dgvJwnetList.Size.Height + btnTrans.Margin.Top
        ' All bottom buttons share btnTrans's top so they stay in one row under the grid.
        btnClose.Top = btnTrans.Top
        btnList.Top = btnTrans.Top
        btnDL.Top = btnTrans.Top
        btnDeleted.Top = btnTrans.Top
    End Sub

    '--------------------------------------------------------
    '   ボタンイベント：検索ボタン
    '--------------------------------------------------------
    '----------------------------------
    Private Sub btnFind_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFind.Click

        Dim s_url As String = "" ' URL
        Dim s_send As String = "" ' 送信文字列
        Dim s_receive As String = "" ' 受信文字列

        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        ' The grid is cleared before the Maintenance check, so a failed or empty lookup leaves an
        ' empty list.
        dgvJwnetList.Rows.Clear()
        If m_cWeb.Maintenance() Then
            s_url = m_cWeb.GetAspServer & REALTIME_REPORT
            ' Form-encoded request body made of the id from the web object plus this machine's
            ' name.
            s_send = "ralbeto_id=" & m_cWeb.Get_RalbetoID & "&pc=" & My.Computer.Name
            ' The host prefix is rewritten before posting, and rows are shown only if the call
            ' succeeds and returns a non-empty body.
            If m_cWeb.DirectPhpOpen(s_url.Replace("https://www3.", "https://www."), s_send, s_receive) Then
                If s_receive <> "" Then
                    Dim ta As New dsSanpaiWEBTableAdapters.msdataTableAdapter
                    Dim dta As New dsSanpaiWEBTableAdapters.msdataDelTableAdapter
                    Dim dt As dsSanpaiWEB.msdataDataTable = Nothing
                    Dim dtd As dsSanpaiWEB.msdataDelDataTable = Nothing

                    Dim key_num As Integer = 0
                    ' -1 means no filter. Index 0 of the department combo counts as no selection,
                    ' while any staff entry, including the first, filters.
                    Dim u_sec As Integer = -1
                    Dim u_tanto As Integer = -1
                    If cmbBumon.SelectedIndex > 0 Then u_sec = CInt(CType(cmbBumon.SelectedItem, GrapeCity.Win.Input.ListItemBase).Value)
                    If cmbTanto.SelectedIndex > -1 Then u_tanto = CInt(CType(cmbTanto.SelectedItem, GrapeCity.Win.Input.ListItemBase).Value)
                    ' Each comma-separated token is a key. TryParse writes 0 on failure, so a
                    ' token like "abc" or an empty trailing token is dropped by the key_num > 0
                    ' test.
                    For Each chkeyNum As String In s_receive.Split(","c) ' カンマ区切り
                        Integer.TryParse(chkeyNum, key_num)
                        If key_num > 0 Then
                            dt = ta.GetDataByKey(key_num)
                            ' A key found in msdata is filtered by department and staff. A key not
                            ' found there is looked up in msdataDel and shown without those
                            ' filters.
                            If dt.Rows.Count = 1 Then
                                If (u_sec > -1) AndAlso (dt(0).u_sec <> u_sec) Then
                                    Continue For
                                End If
                                If (u_tanto > -1) AndAlso (dt(0).u_tanto <> u_tanto) Then
                                    Continue For
                                End If
                                DoUpdateGrid_(dt(0))
                            Else
                                dtd = dta.GetDataByKey(key_num) ' 出力データの取得
                                If dtd.Rows.Count = 1 Then
                                    DoUpdateGrid_(dtd(0))
                                End If
                            End If
                        End If
                    Next
                    If dt IsNot Nothing Then
                        dt.Dispose()
                    End If
                    If dtd IsNot Nothing Then
                        dtd.Dispose()
                    End If
                    ta.Dispose()
                    dta.Dispose()
                End If
            End If
        End If
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

    Private Sub btnList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnList.Click
        ' A fresh instance is created only when none exists or the previous one was closed and
        ' disposed; otherwise the existing window is brought forward.
        If ((m_frmList Is Nothing)) OrElse (m_frmList.IsDisposed) Then
            m_frmList = New frmWebList()
        End If
        m_frmList.SetWebKbn = m_iWeb
        m_frmList.Show()
        m_frmList.Select()
    End Sub

    Private Sub btnDL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDL.Click
        ' Same reuse rule as btnList_Click, applied to the download window.
        If ((m_frmDown Is Nothing)) OrElse (m_frmDown.IsDisposed) Then
            m_frmDown = New frmWebDownload()
        End If
        m_frmDown.SetWebKbn = m_iWeb
        m_frmDown.Show()
        m_frmDown.Select()
    End Sub

    '--------------------------------------------------------
    '   ボタンイベント：選択送信ボタン
    '--------------------------------------------------------
    Private Sub btnTrans_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTrans.Click
        Dim msg As String = ""
        Dim strUri As String = ""
        Dim strSend As String = ""
        Dim strReceive As String = ""
        Dim cnt As Integer = 0
        Dim batchOK As Boolean = True

        ' Nothing happens without a selected row, before any prompt or server call.
        If Not (dgvJwnetList.SelectedRows.Count <> 0) Then
            Return  '送信するものが無ければ反応させない
        End If
        msg = "電子マニフェストを廃棄物処理振興センター（JWNET）に送信します。" & vbCrLf
        msg &= "送信にはマニフェスト件数及び通信状況（ネットワーク環境）によりの数分から数時間がかかります。" & vbCrLf
        msg &= "よろしいですか？"
        If MessageBox.Show(msg, "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Return
        End If

        strSend = "ralbeto_id=" & m_cWeb.Get_RalbetoID & "&busy=1"
        Dim strReceive_ As String = ""
        Dim saCounts() As String = Nothing
        Dim iBusy As Integer = 0
        ' Before uploading, the server is asked how busy it is. The third comma field of the reply
        ' is read as a count, and a value above 10 stops the send: a reply "a,b,12" aborts, while
        ' a reply with fewer than three fields lets the send go on.
        Dim uri As String = m_cWeb.GetAspServer & "/UnilinkCheck.php"
        m_cWeb.DirectPhpOpen(uri.Replace("https://www3.", "https://www."), strSend, strReceive_)
        saCounts = strReceive_.Split(","c)
        If saCounts.GetLength(0) > 2 Then
            If Integer.TryParse(saCounts(2), iBusy) AndAlso iBusy > 10 Then
                msg = "現在ＪＷＮＥＴと通信が込合っています。" & vbCrLf
                msg &= "時間をおいてやり直してください。" & vbCrLf
                MessageBox.Show(msg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If
        End If

        Application.DoEvents()
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        strUri = m_cWeb.GetAspServer & REALTIME_JWNETUP
        ' Keys are joined as comma-terminated items and sent in groups of 30. With 65 selected
        ' rows, cnt reaches 30 after row 30, and row 31 posts keys 1–30 and starts a new group at
        ' cnt = 1. Row 61 then posts keys 31–60, and the last 5 go out after the loop.
        strSend = "key_num="
        For Each rw As DataGridViewRow In dgvJwnetList.SelectedRows
            If cnt >= 30 Then ' 30件毎に処理をする
                ' The trailing comma is cut off before the id and machine name are appended.
                strSend = strSend.Substring(0, strSend.Length - 1)
                strSend = strSend & "&ralbeto_id=" & m_cWeb.Get_RalbetoID
                strSend = strSend & "&pc=" & My.Computer.Name
                If Not m_cWeb.DirectPhpOpenEx(strUri.Replace("https://www3.", "https://www."), strSend, Nothing, strReceive, False) Then
                    batchOK = False
                End If
                ' The row that triggered the post becomes the first key of the next group, so no
                ' row is skipped.
                strSend = "key_num=" & rw.Cells("key_num").Value.ToString() & ","
                cnt = 1  '１件で開始
            Else
                strSend = strSend & rw.Cells("key_num").Value.ToString() & ","
                cnt = cnt + 1
            End If
        Next rw
        ' Sends the remaining group; since SelectedRows is non-empty here, this group holds at
        ' least one key.
        strSend = strSend.Substring(0, strSend.Length - 1)
        strSend = strSend & "&ralbeto_id=" & m_cWeb.Get_RalbetoID
        strSend = strSend & "&pc=" & My.Computer.Name
        ' The message reports success only when this last request and every earlier 30-key
        ' request succeeded.
        Dim isOK As Boolean = m_cWeb.DirectPhpOpenEx(strUri.Replace("https://www3.", "https://www."), strSend, Nothing, strReceive, False) AndAlso batchOK
        ' On failure the grid is cleared here, and it is cleared again after the message in every
        ' case, so the list is empty whenever the send finishes.
        If isOK = False Then
            'ＪＷＮＥＴが落ちている場合の対応
            dgvJwnetList.Rows.Clear() '一覧クリア
        End If
        Me.Enabled = True
        If isOK Then
            msg = "送信が完了しました。"
        Else
            msg = "送信が失敗しました。"
        End If
        MessageBox.Show(msg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
        dgvJwnetList.Rows.Clear() '一覧クリア
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub


    '--------------------------------------------------------
    '   ボタンイベント：閉じるボタン
    '--------------------------------------------------------
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
    End Sub

    ''' <summary>
    ''' 「msdatadelテーブルの消込み」ボタン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnDeleted_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleted.Click
        Dim clsMsg As String = ""

        clsMsg = "削除マニフェスト かつ ５年以上前の交付日を抹消します。" & vbCrLf
        clsMsg = clsMsg & "よろしいですか？"
        If MessageBox.Show(clsMsg, _
                    "msdatadelテーブルの消込み", _
                    MessageBoxButtons.YesNo, _
                    MessageBoxIcon.Question, _
                    MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            Using ta As New dsSanpaiWEBTableAdapters.msdataDelTableAdapter()
                Dim dt As dsSanpaiWEB.msdataDelDataTable = ta.GetData()
                For Each dr As dsSanpaiWEB.msdataDelRow In dt
                    ' A row is purged when its 交付日 is null or falls on or before the same moment
                    ' five years ago. For example, on a run at noon, a row dated noon exactly five
                    ' years back is removed.
                    If dr.Is交付日Null OrElse dr.交付日 <= Now().AddYears(-5) Then
                        dr.Delete()
                    End If
                Next
                ' Rows are only marked deleted in the loop; Update sends the deletes to the
                ' database, and AcceptChanges then clears the row states.
                ta.Update(dt)
                dt.AcceptChanges()
            End Using
            MessageBox.Show("抹消できました。", "抹消確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' 部門変更
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbBumon_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbBumon.SelectedIndexChanged
        Dim cmb As GrapeCity.Win.Input.Combo = DirectCast(sender, GrapeCity.Win.Input.Combo)

        ' An index above 0 loads that department's staff into cmbTanto. Index 0 or no selection
        ' empties it, which leaves the staff index at -1, so btnFind applies no staff filter.
        If (cmb.SelectedIndex > 0) Then
            Call SetComboKing.Tanto_Login_Sec(cmbTanto, CInt(CType(cmb.SelectedItem, GrapeCity.Win.Input.ListItemBase).Value))
        Else
            Call cmbTanto.Items.Clear()
        End If

    End Sub

    Private Sub dgvJwnetList_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvJwnetList.CellContentClick

    End Sub

    '--------------------------------------------------------
    '   リストイベント：ダブルクリック
    '--------------------------------------------------------
    Private Sub dgvJwnetList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvJwnetList.DoubleClick
        Dim rwSelect As DataGridViewRow

        ' With no current row, for example in an empty grid, there is nothing to open.
        If dgvJwnetList.CurrentRow Is Nothing Then
            Return
        End If
        rwSelect = dgvJwnetList.Rows(dgvJwnetList.CurrentRow.Index)
        Dim key_num As Integer = 0
        ' The key cell is filled by DoUpdateGrid_; a value that does not parse as an integer opens
        ' nothing.
        If Integer.TryParse(rwSelect.Cells("key_num").Value.ToString(), key_num) Then
            m_cWeb.ManifestUrl(key_num, 2) ' ２は非表示チェックリスト指定
        End If
    End Sub

    '--------------------------------------------------------
    '   イベント：internalUp処理
    '--------------------------------------------------------
    Private Sub timReal_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles timReal.Tick
        Try
            Dim uri As String = ""
            Dim strSend As String = ""
            Dim strReceive As String = ""

            ' The progress endpoint is polled only while Maintenance returns True.
            If m_cWeb.Maintenance() Then
                uri = m_cWeb.GetAspServer & REALTIME_PROGRESS
                strSend = "ralbeto_id=" & m_cWeb.Get_RalbetoID
                strSend = strSend & "&pc=" & My.Computer.Name
                If m_cWeb.DirectPhpOpen(uri, strSend, strReceive) Then
                    If strReceive <> "" Then
                    End If
                End If
            End If
            ' After the first tick the interval is raised to at least 60000 ms, so polling runs
            ' about once a minute unless it was set higher. Any exception in the tick is caught
            ' and dropped, so the timer keeps running.
            If timReal.Interval < 60000 Then
                timReal.Interval = 60000
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Appends one grid row from either an msdata or an msdataDel row, so both tables must expose
    ''' the same Japanese column names read below.
    ''' </summary>
    Private Sub DoUpdateGrid_(ByVal dr As DataRow)
        Dim dgr As DataGridViewRow = Nothing

        dgvJwnetList.Rows.Add()
        dgr = dgvJwnetList.Rows(dgvJwnetList.RowCount - 1)

        dgr.Cells("key_num").Value = dr("登録番号") '登録番号
        ' A DBNull date gives an empty string from ToString, so null dates show as blank cells
        ' instead of reaching CStr, which cannot convert DBNull.
        If (String.IsNullOrEmpty(dr("交付日").ToString())) Then
            dgr.Cells("m_date").Value = "" 'm_date
        Else
            dgr.Cells("m_date").Value = CStr(dr("交付日")) 'm_date
        End If

        dgr.Cells("m_no").Value = dr("交付番号") 'm_no
        dgr.Cells("ord_no").Value = dr("整理番号") 'ord_no
        dgr.Cells("kind_name").Value = dr("種類") 'kind_name
        dgr.Cells("name_name").Value = dr("名称") 'name_name
        dgr.Cells("co_name").Value = dr("処理区分") 'co_name
        dgr.Cells("sh_name").Value = dr("処理方法") 'sh_name
        dgr.Cells("quant").Value = dr("数量") 'quant
        dgr.Cells("un_name").Value = dr("単位") 'un_name
        dgr.Cells("h_name").Value = dr("排出事業者") 'h_name
        dgr.Cells("j_name").Value = dr("排出事業場") 'j_name
        dgr.Cells("t_name").Value = dr("運搬受託者") 't_name
        dgr.Cells("s_name").Value = dr("処分受託者") 's_name
        dgr.Cells("sj_name").Value = dr("処分場") 'sj_name

        If (String.IsNullOrEmpty(dr("運搬日").ToString())) Then
            dgr.Cells("t_date").Value = "" 't_date
        Else
            dgr.Cells("t_date").Value = CStr(dr("運搬日")) 't_date
        End If

        If (String.IsNullOrEmpty(dr("処分日").ToString())) Then
            dgr.Cells("s_date").Value = "" 's_date
        Else
            dgr.Cells("s_date").Value = CStr(dr("処分日")) 's_date
        End If

        If (String.IsNullOrEmpty(dr("最終日").ToString())) Then
            dgr.Cells("ss_date").Value = "" 'ss_date
        Else
            dgr.Cells("ss_date").Value = CStr(dr("最終日")) 'ss_date
        End If

        ' m_kbn is copied as stored, without the empty check the date columns get.
        dgr.Cells("m_kbn").Value = dr("m_kbn") 'm_kbn
    End Sub


End Class
