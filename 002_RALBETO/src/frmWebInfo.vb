' Maintains a list of notices stored in the WEB_INFO table: the grid shows every stored row, the
' edit fields hold the notice being added or changed, and the buttons insert, update or delete one
' notice. After each database write, the notice is also passed to the Cls_WebData object through
' Edi_UpDate and Edi_UpLoad. The state shared across handlers is m_iKey, which is 0 for a new
' notice, and m_bIns/m_bEnter, which track the single unsaved placeholder row at the end of the
' grid. m_bOpen stays False during Load, so grid filling and the initial insert click do not
' trigger row handling. SetWebKbn must be called before the form loads, because Load builds the
' Cls_WebData object from it.
Option Explicit On

Imports System.Windows.Forms

Public Class frmWebInfo

    ''' <summary>
    ''' Title shared by every confirmation and result message box on this form.
    ''' </summary>
    Private Const WEBINFO_MSG_TITLE As String = "ＡＳＰお知らせ"
    ''' <summary>
    ''' Pixel margins that Resize subtracts from the form size so the grid follows the form; for
    ''' example, a 600x400 form gives a 563x271 grid.
    ''' </summary>
    Private Const WEBINFO_WIDTH As Integer = 37
    Private Const WEBINFO_HEIGHT As Integer = 129

    ''' <summary>
    ''' Passed to Cls_WebData in Load; DoUpdate_ refuses to save while it is still 0.
    ''' </summary>
    Private m_iWeb As Integer = 0                           ' WEB区分
    ''' <summary>
    ''' AUTO_NUM of the notice shown in the edit fields; 0 means a new notice, which makes DoUpdate_
    ''' insert a row and DoDelete_ return at once.
    ''' </summary>
    Private m_iKey As Integer = 0                           ' キー値
    ''' <summary>
    ''' Created in Load and disposed in FormClosed, so it exists only while the form is open.
    ''' </summary>
    Private m_cWeb As Cls_WebData = Nothing                 ' Web共通クラス
    ''' <summary>
    ''' True from an insert click until a save or until a saved row is entered; while True, an empty
    ''' placeholder row sits last in the grid and further insert clicks are ignored.
    ''' </summary>
    Private m_bIns As Boolean = False                       ' 追加フラグ
    ''' <summary>
    ''' False during Load so the RowEnter and RowPrePaint events raised by filling the grid and
    ''' adding the placeholder neither copy values nor remove rows.
    ''' </summary>
    Private m_bOpen As Boolean = False                      ' 画面起動中フラグ
    ''' <summary>
    ''' Set by RowEnter and consumed by RowPrePaint, which removes the placeholder row.
    ''' </summary>
    Private m_bEnter As Boolean = False                     ' エンターフラグ

#Region " プロパティ "

    ''' <summary>
    ''' WEB区分を外部から設定する
    ''' </summary>
    ''' <value>WEB区分</value>
    Public WriteOnly Property SetWebKbn() As Integer
        Set(ByVal Value As Integer)
            ' Read in Load and DoUpdate_; setting it after Load changes the save check but not the
            ' Cls_WebData object already created.
            m_iWeb = Value
        End Set
    End Property

    ''' <summary>
    ''' ユーザIDを外部から設定する
    ''' </summary>
    ''' <value>ユーザID</value>
    Public WriteOnly Property SetUserID() As Integer
        Set(ByVal Value As Integer)
            ' Kept in application settings rather than a field; DoUpdate_ reads it back as
            ' U_TANTO.
            My.Settings.UserID = Value
        End Set
    End Property

#End Region

#Region " イベント "

    ''' <summary>
    ''' フォームがクローズされた時に発生するイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">データ</param>
    Private Sub frmWebInfo_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' フォームの座標を保持
        Dim cFrmPos As New CFormPosEx
        ' The position is saved before the web object and the form are disposed.
        cFrmPos.Save(Me)
        ' Web共通クラスを破棄する
        m_cWeb.Dispose()
        ' リソースを解放する
        Dispose()
    End Sub


    ''' <summary>
    ''' フォームロード処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">データ</param>
    Private Sub frmWebInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' 起動中フラグをOFFにする
        m_bOpen = False


        ' Web共通クラスを生成する
        m_cWeb = New Cls_WebData(m_iWeb)

        ' フォームタイトルを設定する
        Text = Text & CWebUtl.SystemTitle(m_cWeb.AspKbn)

        ' データグリッドビューの設定
        SetDataGridViewRow_()
        ' お知らせ追加ボタンを押す
        btnInsert.PerformClick()

        ' フォームの座標を設定
        Dim cFrmPos As New CFormPosEx
        ' Move restores a stored position; when it returns False, the window is centered instead.
        With cFrmPos
            If (.Move(Me) = False) Then
                .CenterWindow(Me) ' 画面の中央に設定(お手本)
            End If
        End With

        ' 起動中フラグをONにする
        m_bOpen = True


    End Sub

    Private Sub frmWebInfo_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Height and width use separate margins because the buttons and edit fields sit beside and
        ' below the grid.
        dgvInfo.Width = Size.Width - WEBINFO_WIDTH
        dgvInfo.Height = Size.Height - WEBINFO_HEIGHT
    End Sub

    Private Sub dgvInfo_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvInfo.CellContentClick

    End Sub

    ''' <summary>
    ''' Loads the entered row into the edit fields and makes its AUTO_NUM the current key; the
    ''' placeholder row has an empty auto_num, so entering it leaves the cleared fields alone.
    ''' </summary>
    Private Sub dgvInfo_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvInfo.RowEnter

        ' 起動中
        If m_bOpen = True Then
            ' 選択行を取得する
            Dim pDgvRow As DataGridViewRow = dgvInfo.Rows(e.RowIndex)

            Dim sWork As String = ""


            ' データあり 
            If pDgvRow.Cells("auto_num").Value Is Nothing = False Then
                ' 追加の時にエンターが発生する
                If m_bIns = True Then
                    ' Entering a saved row while the placeholder is pending marks the placeholder
                    ' for removal; the removal waits for the next RowPrePaint.
                    m_bEnter = True
                End If

                ' お知らせキー
                Int32.TryParse(pDgvRow.Cells("auto_num").Value.ToString, m_iKey)

                ' お知らせ日
                sWork = pDgvRow.Cells("info_date").Value.ToString
                ' Passing the control's Value property ByRef makes VB write the parsed result back
                ' to the control after the call.
                Date.TryParse(sWork, dteInfo.Value)

                ' お知らせ内容 
                edtInfo.Text = pDgvRow.Cells("information").Value.ToString
                ' ＷＥＢアドレス 
                edtAddress.Text = pDgvRow.Cells("web_adr").Value.ToString

            End If

        End If
    End Sub

    ''' <summary>
    ''' Assumes the placeholder is still the last grid row, since that index is what gets removed.
    ''' </summary>
    Private Sub dgvInfo_RowPrePaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPrePaintEventArgs) Handles dgvInfo.RowPrePaint
        ' 起動中
        If m_bOpen = True Then
            ' 選択行あり
            If dgvInfo.SelectedRows.Count <> 0 Then
                ' 何か処理がされた理由
                If m_bIns = True Then
                    ' Rowエンター
                    If m_bEnter = True Then
                        ' 仮データ行を削除する
                        dgvInfo.Rows.RemoveAt(dgvInfo.Rows.Count() - 1)
                        ' Clearing both flags ends insert mode, so the insert button can add a
                        ' placeholder again.
                        m_bEnter = False
                        m_bIns = False
                    End If


                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Guarded by m_bIns so at most one unsaved placeholder row exists at a time.
    ''' </summary>
    Private Sub btnInsert_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnInsert.Click

        If m_bIns = False Then
            m_bIns = True

            ' 入力項目クリア
            For Each cControl As Control In Me.Controls

                ' Select Case True runs the first Case that is True: Edit controls are emptied and
                ' Date controls get today's date; only direct children of the form are visited.
                Select Case True
                    Case (TypeOf cControl Is GrapeCity.Win.Input.Edit)
                        cControl.Text() = ""

                    Case (TypeOf cControl Is GrapeCity.Win.Input.Date)
                        cControl.Text() = Now.ToString("yyyy/MM/dd")
                End Select

            Next

            ' お知らせ簡易追加
            m_iKey = 0
            ' The new empty row is made current at column 1, and m_iKey 0 makes the next save an
            ' insert.
            dgvInfo.Rows.Add()
            dgvInfo.CurrentCell = dgvInfo(1, dgvInfo.Rows.Count - 1)
        End If

    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        ' カーソルを砂時計にする
        Cursor = Cursors.WaitCursor

        ' 削除処理
        DoDelete_()

        ' カーソルを元に戻す
        Cursor = Cursors.Default

    End Sub

    Private Sub btnUpdate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUpdate.Click

        ' カーソルを砂時計にする
        Cursor = Cursors.WaitCursor

        ' 更新処理
        DoUpdate_()

        ' カーソルを元に戻す
        Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Closing raises FormClosed, which saves the position and disposes the web object.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Close()

    End Sub

#End Region

#Region " メソッド "

    ''' <summary>
    ''' データグリッドビューの設定
    ''' </summary>
    Private Sub SetDataGridViewRow_()

        Dim dtWebInfo As dsAspData.WEB_INFODataTable = Nothing
        Dim pRow As dsAspData.WEB_INFORow = Nothing
        Dim pDgvRow As DataGridViewRow = Nothing
        Using pTblAdpt As New dsAspDataTableAdapters.WEB_INFOTableAdapter
            ' GetData returns every row, each appended to the grid in table order.
            dtWebInfo = pTblAdpt.GetData

            For Each pRow In dtWebInfo

                dgvInfo.Rows.Add()
                pDgvRow = dgvInfo.Rows(dgvInfo.Rows.Count() - 1)     ' 行単位
                pDgvRow.Cells("auto_num").Value = pRow.AUTO_NUM
                ' Nullable columns are shown as empty strings; auto_num, ralbeto_id, u_date and
                ' u_tanto are copied without a null check.
                If pRow.IsINFO_DATENull = True Then
                    pDgvRow.Cells("info_date").Value = ""
                Else
                    pDgvRow.Cells("info_date").Value = pRow.INFO_DATE
                End If

                If pRow.IsINFORMATIONNull = True Then
                    pDgvRow.Cells("information").Value = ""
                Else
                    pDgvRow.Cells("information").Value = pRow.INFORMATION
                End If

                If pRow.IsWEB_ADRNull = True Then
                    pDgvRow.Cells("web_adr").Value = ""
                Else
                    pDgvRow.Cells("web_adr").Value = pRow.WEB_ADR
                End If

                pDgvRow.Cells("ralbeto_id").Value = pRow.RALBETO_ID

                If pRow.IsWEB_KBNNull = True Then
                    pDgvRow.Cells("web_kbn").Value = ""
                Else
                    pDgvRow.Cells("web_kbn").Value = pRow.WEB_KBN
                End If

                If pRow.IsMEMONull = True Then
                    pDgvRow.Cells("memo").Value = ""
                Else
                    pDgvRow.Cells("memo").Value = pRow.MEMO
                End If

                pDgvRow.Cells("u_date").Value = pRow.U_DATE
                pDgvRow.Cells("u_tanto").Value = pRow.U_TANTO


            Next
        End Using

        If dtWebInfo Is Nothing = False Then
            dtWebInfo.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' 更新処理
    ''' </summary>
    Private Sub DoUpdate_()

        ' With no WEB区分 set, nothing is saved and no message is shown.
        If m_iWeb = 0 Then
            Exit Sub
        End If

        If MessageBox.Show("登録しますがよろしいですか？" _
                        , WEBINFO_MSG_TITLE _
                        , MessageBoxButtons.YesNo _
                        , MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Dim dtWebInfo As dsAspData.WEB_INFODataTable = Nothing
        Dim pRow As dsAspData.WEB_INFORow = Nothing
        Dim pDgvRow As DataGridViewRow = Nothing

        ' 処理区分 1:登録、2:変更
        Dim iSyoriKbn As Integer

        ' Both checks on the web object must pass before anything is written; otherwise the method
        ' returns silently.
        If m_cWeb.MaintenanceEx(True, True, False, False) = True Then
            ' RALBETO_IDのチェック
            If m_cWeb.RalbetoIDCheck(True) = True Then
                Using pTblAdpt As New dsAspDataTableAdapters.WEB_INFOTableAdapter
                    ' 新規
                    If m_iKey = 0 Then
                        ' For a new notice the target grid row is the last one, which is the
                        ' placeholder added by the insert click.
                        dtWebInfo = New dsAspData.WEB_INFODataTable
                        pRow = dtWebInfo.NewWEB_INFORow
                        pDgvRow = dgvInfo.Rows(dgvInfo.Rows.Count() - 1)     ' 行単位

                    Else
                        ' データの取得
                        dtWebInfo = pTblAdpt.GetDataByKey(m_iKey)
                        ' The key is no longer in the table, so the method returns without
                        ' touching the grid.
                        If dtWebInfo.Count = 0 Then
                            dtWebInfo.Dispose()
                            Exit Sub
                        End If
                        '*** 更新 ***
                        pRow = dtWebInfo.Item(0)
                        ' For an existing notice the selected grid row is the one refreshed after
                        ' saving.
                        pDgvRow = dgvInfo.SelectedRows(0)

                    End If


                    If dteInfo.Value Is Nothing = False Then
                        ' Formatting to yyyy/MM/dd and converting back drops the time part, so
                        ' only the day is stored.
                        pRow.INFO_DATE = CDate(dteInfo.Value.ToString("yyyy/MM/dd"))
                    Else
                        pRow.INFO_DATE = CDate(Now.ToString("yyyy/MM/dd"))
                    End If
                    pRow.INFORMATION = edtInfo.Text
                    pRow.WEB_ADR = edtAddress.Text

                    ' 新規
                    If m_iKey = 0 Then
                        ' New notices take their RALBETO_ID from the web object, WEB_KBN 9 and an
                        ' empty memo; existing ones read these three back from the grid cells
                        ' rather than keeping the fetched values.
                        pRow.RALBETO_ID = m_cWeb.Get_RalbetoID
                        pRow.WEB_KBN = 9
                        pRow.MEMO = ""
                    Else
                        ' 部品クラス内で使用する項目は、データグリッドビューの値を設定する
                        Integer.TryParse(pDgvRow.Cells("ralbeto_id").Value.ToString, pRow.RALBETO_ID)
                        Integer.TryParse(pDgvRow.Cells("web_kbn").Value.ToString, pRow.WEB_KBN)
                        pRow.MEMO = pDgvRow.Cells("memo").Value.ToString

                    End If

                    pRow.U_DATE = Now
                    pRow.U_TANTO = My.Settings.UserID

                    ' Only the new row needs adding, because a fetched row already belongs to
                    ' dtWebInfo; Update then writes whichever row the table holds.
                    If m_iKey = 0 Then
                        ' 追加データの保持
                        dtWebInfo.Rows.Add(pRow)
                    End If

                    ' 更新
                    pTblAdpt.Update(dtWebInfo)

                End Using

                ' 登録
                If m_iKey = 0 Then
                    ' The processing code sent to Edi_UpDate is 1 for an insert and 2 for a
                    ' change; DoDelete_ sends 3.
                    iSyoriKbn = 1
                Else
                    ' 更新
                    iSyoriKbn = 2
                End If

                ' The sequence is database update, then Edi_UpDate with the saved row, then
                ' Edi_UpLoad.
                m_cWeb.Edi_UpDate(pRow, 29, iSyoriKbn, True)

                m_cWeb.Edi_UpLoad()

                ' Writing pRow back fills auto_num in the former placeholder, so RowEnter
                ' afterwards treats it as saved data.
                pDgvRow.Cells("auto_num").Value = pRow.AUTO_NUM
                pDgvRow.Cells("info_date").Value = pRow.INFO_DATE
                pDgvRow.Cells("information").Value = pRow.INFORMATION
                pDgvRow.Cells("web_adr").Value = pRow.WEB_ADR
                pDgvRow.Cells("ralbeto_id").Value = pRow.RALBETO_ID
                pDgvRow.Cells("web_kbn").Value = pRow.WEB_KBN
                pDgvRow.Cells("memo").Value = pRow.MEMO
                pDgvRow.Cells("u_date").Value = pRow.U_DATE
                pDgvRow.Cells("u_tanto").Value = pRow.U_TANTO
                ' The saved notice is now the current one, so a second 登録 changes it.
                m_iKey = pRow.AUTO_NUM

                MessageBox.Show("登録できました。" _
                    , WEBINFO_MSG_TITLE _
                    , MessageBoxButtons.OK _
                    , MessageBoxIcon.Information)

                ' Ends insert mode, so RowPrePaint stops removing the last row and insert adds a
                ' fresh placeholder.
                m_bIns = False

            End If

        End If

        '----------------------------------
        ' 破棄
        '----------------------------------
        If dtWebInfo Is Nothing = False Then
            dtWebInfo.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' 削除処理
    ''' </summary>
    Private Sub DoDelete_()

        ' A new or unsaved notice has no stored row to delete.
        If m_iKey = 0 Then
            Exit Sub
        End If


        If MessageBox.Show("削除しますがよろしいですか？" _
                            , WEBINFO_MSG_TITLE _
                            , MessageBoxButtons.YesNo _
                            , MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Dim dtWebInfo As dsAspData.WEB_INFODataTable = Nothing
        Dim pRow As dsAspData.WEB_INFORow = Nothing

        If m_cWeb.MaintenanceEx(True, True, False, False) = True Then
            ' RALBETO_IDのチェック
            If m_cWeb.RalbetoIDCheck(True) = True Then


                Using pTblAdpt As New dsAspDataTableAdapters.WEB_INFOTableAdapter

                    ' データの取得
                    dtWebInfo = pTblAdpt.GetDataByKey(m_iKey)

                    ' The key is no longer stored, so nothing is sent or deleted.
                    If dtWebInfo.Count = 0 Then
                        dtWebInfo.Dispose()
                        Exit Sub
                    End If

                    pRow = dtWebInfo.Item(0)

                End Using

                ' Edi_UpDate receives the row as it was before deletion with code 3; the upload
                ' and the DELETE run only when it returns True.
                If m_cWeb.Edi_UpDate(pRow, 29, 3, True) = True Then
                    m_cWeb.Edi_UpLoad()

                    '-------------------------------------
                    ' 削除(直接SQLを発行)
                    '-------------------------------------
                    Using pTblAdpt As New dsSanpaiWEBTableAdapters.QueriesTableAdapterUpdateDB
                        'お知らせ削除
                        pTblAdpt.DeleteQueryWebInfoAutoNum(pRow.AUTO_NUM)

                    End Using


                    '再読み込み
                    Dim i As Integer
                    ' Each pass removes row 0, and the upper bound is fixed when the loop starts,
                    ' so every row is removed before the grid is reloaded.
                    For i = 0 To dgvInfo.Rows.Count() - 1
                        dgvInfo.Rows.RemoveAt(0)
                    Next

                    SetDataGridViewRow_()

                    System.Windows.Forms.MessageBox.Show("削除できました。" _
                                        , WEBINFO_MSG_TITLE _
                                        , System.Windows.Forms.MessageBoxButtons.OK _
                                        , System.Windows.Forms.MessageBoxIcon.Information)

                End If


            End If

        End If

        ' dtWebInfo stays Nothing when a check fails, so it is disposed only if it was fetched.
        If dtWebInfo Is Nothing = False Then
            dtWebInfo.Dispose()
        End If

    End Sub

#End Region

End Class
