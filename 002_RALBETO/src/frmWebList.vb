' Shows a dialog for picking one of seven report lists. It checks the dates that list needs, has
' the Cls_WebData object write the list data to a file, and opens a print preview of it; three of
' the lists also have a separate view dialog. Load builds m_cWeb from the ASP kind set through
' SetWebKbn, so that property has to be set before the form is shown, and FormClosed disposes it
' again. Choosing a report runs DoEnabled_, whose enabled states then decide what btnView_Click
' passes on. The chosen kind travels as the combo item's Value through DateStart_ into
' EdiYoyakuList and the child forms.
Imports System.IO
Imports GrapeCity.Win
Imports GrapeCity.Win.Input

Public Class frmWebList
#Region "コンストラクタ"
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナーで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
    End Sub
#End Region
#Region "定数定義"
    '*メッセージ・タイトル
    Private Const WEBLIST_MSG_TITLE As String = "ＡＳＰ印刷設定"
    ''' <summary>
    ''' Shown both when no report is picked and when the picked value matches no known kind.
    ''' </summary>
    Private Const WEBLIST_MSG_NONE As String = "対象が存在しません"

    '*出力ファイル 
    Private Const WEBLIST_FILE As String = "YoyakuList.dat"

    '*帳票種別
    Private Const WEBLIST_LST_NONE As Integer = 0
    ''' <summary>
    ''' These values are stored as each combo item's Value and passed unchanged to EdiYoyakuList and
    ''' the child forms; 0 belongs to the blank first item.
    ''' </summary>
    Private Const WEBLIST_LST_RESEV As Integer = 1
    Private Const WEBLIST_LST_TRANS As Integer = 2
    Private Const WEBLIST_LST_ERR As Integer = 3
    Private Const WEBLIST_LST_CNENT As Integer = 4
    Private Const WEBLIST_LST_DNENT As Integer = 5
    Private Const WEBLIST_LST_UNSNT As Integer = 6
    Private Const WEBLIST_LST_FNENT As Integer = 7

#End Region
#Region "構造体宣言"
    ''' <summary>ASP区分</summary>
    Private m_iWeb As Integer = 0

#End Region
#Region "モジュール変数"
    ''' <summary>オブジェクト集合クラス</summary>
    Private m_cWeb As Cls_WebData
#End Region
#Region "ASP区分セット"
    ''' <summary>
    ''' ASP区分セット
    ''' </summary>
    ''' <value>WriteOnly</value>
    ''' <remarks></remarks>
    Public WriteOnly Property SetWebKbn() As Integer
        Set(value As Integer)
            ' Only stored here; m_cWeb is built from it in Load, so a later change reaches only
            ' the child forms, which are handed m_iWeb directly.
            m_iWeb = value
        End Set
    End Property
#End Region
#Region "ＵｓｅｒＩＤセット"
    ''' <summary>
    ''' とりあえずＵｓｅｒＩＤをセットする
    ''' </summary>
    ''' <value>WriteOnly</value>
    ''' <remarks></remarks>
    Public WriteOnly Property SetUserID() As Integer
        Set(value As Integer)
            ' Writes the application-wide setting rather than a field of this form, so the value
            ' is shared and is what both child dialogs later receive.
            My.Settings.UserID = value
        End Set
    End Property
#End Region
#Region "破棄時処理"
    ''' <summary>
    ''' 破棄時処理
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub frmWebList_Disposed(sender As Object, e As EventArgs) Handles MyBase.Disposed

    End Sub

    Private Sub frmWebList_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Removes a list file at a fixed absolute path on close, regardless of the folder DoPrint_
        ' obtains from GetSanpaiLocalTextPath.
        If File.Exists("C:\Soft\RALBETO\Dat\Web\YoyakuList.dat") Then
            File.Delete("C:\Soft\RALBETO\Dat\Web\YoyakuList.dat")
        End If

        ' The window position is stored through CFormPosEx before m_cWeb and the form are
        ' disposed.
        Dim cFpos As New CFormPosEx
        cFpos.Save(Me)
        ' m_cWeb is created only in Load, so this relies on Load having run before the form
        ' closes.
        m_cWeb.Dispose()
        Me.Dispose()
    End Sub
#End Region
#Region "ロード時処理"
    ''' <summary>
    ''' ロード時処理
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub frmWebList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' m_iWeb must already hold the ASP kind here; setting SetWebKbn afterwards does not
        ' rebuild m_cWeb.
        m_cWeb = New Cls_WebData(m_iWeb)

        ' Appends the system title for the kind held by m_cWeb to the designer caption.
        Me.Text = Me.Text & CWebUtl.SystemTitle(m_cWeb.AspKbn)

        SetCombo_()

        ' When Move returns False the form is placed through CenterWindow instead.
        With New CFormPosEx
            If Not .Move(Me) Then
                .CenterWindow(Me, Nothing, 0, 0)
            End If
        End With
    End Sub
#End Region
#Region "コントロール処理"
    '************************************************************************************
    '**処理名  ：コントロール処理
    '**機能    ：コントロール処理を行う
    '**戻り値  ：なし
    '**日付    ：2012.11.28
    '**備考    ：
    '************************************************************************************

    'DTPクロースアップ
    Private Sub dteMdateSta_ValueChanged(sender As Object, e As EventArgs) Handles dteMdateSta.ValueChanged

        ' Every change of the start date overwrites the end date, so the range defaults to one day
        ' and the end has to be adjusted after the start.
        dteMdateEnd.Value = dteMdateSta.Value

    End Sub

    '帳票選択
    Private Sub cmbReport_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbReport.SelectedIndexChanged
        ' Runs before the button switch below; DoEnabled_ skips every Button, so btnView's state
        ' is decided only here.
        DoEnabled_(CInt(cmbReport.SelectedItem.Value))    '**振り分け

        '2013.11.22 status更新ボタンを有効にする
        Select Case CInt(cmbReport.SelectedItem.Value)
            ' Only the reservation, sent and error lists have a view dialog; the blank item (value
            ' 0) and the other four lists leave btnView disabled.
            Case WEBLIST_LST_RESEV, WEBLIST_LST_TRANS, WEBLIST_LST_ERR
                btnView.Enabled = True
            Case Else
                btnView.Enabled = False
        End Select
    End Sub

    '印刷ボタン
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        ' The wait cursor covers the file creation and also the modal preview shown inside
        ' DoPrint_, returning to normal only after the preview closes.
        Me.Cursor = Cursors.WaitCursor

        DoPrint_()

        Me.Cursor = Cursors.Default
    End Sub

    '表示ボタン
    Private Sub btnView_Click(sender As Object, e As EventArgs) Handles btnView.Click
        ' Index 0 is the blank item and -1 means nothing is selected; both leave without opening
        ' the dialog.
        If Me.cmbReport.SelectedIndex <= 0 Then Exit Sub

        Using aChild As New frmWebRemove
            aChild.SetWebKbn = m_iWeb                      'ASP区分セット
            aChild.SetUserID = My.Settings.UserID          'ユーザＩＤ
            aChild.SetKind = CInt(cmbReport.SelectedItem.Value)  '帳票
            ' Only the send date is passed; the end date is always empty for this dialog.
            If Not dteTrans.Value Is Nothing Then
                aChild.SetDateSta = dteTrans.Value.ToString("yyyy/MM/dd")
            Else
                aChild.SetDateSta = ""
            End If
            aChild.SetDateEnd = ""
            '*2013.08.20 廃棄物数量固定・マニフェスト単位の印刷設定
            If chkQuant.Enabled Then aChild.SetQuant = chkQuant.Checked
            If chkPrint.Enabled Then aChild.SetPrint = chkPrint.Checked
            aChild.ShowDialog(Me)
        End Using
    End Sub

    '閉じるボタン
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
#End Region
#Region "コンボ作成"
    ''' <summary>
    ''' コンボ作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetCombo_()
        With Me.cmbReport
            .Items.Clear()

            ' The blank first item has value 0, which DoEnabled_ treats as enabling every input
            ' and DoPrint_ rejects.
            .Items.Add(New ComboItem(0, Nothing, "", "", 0))
            .Items.Add(New ComboItem(0, Nothing, "送信予約リスト", "送信予約リスト", WEBLIST_LST_RESEV))
            .Items.Add(New ComboItem(0, Nothing, "送信済みリスト", "送信済みリスト", WEBLIST_LST_TRANS))
            .Items.Add(New ComboItem(0, Nothing, "運搬終了未入力リスト", "運搬終了未入力リスト", WEBLIST_LST_CNENT))
            .Items.Add(New ComboItem(0, Nothing, "処分終了未入力リスト", "処分終了未入力リスト", WEBLIST_LST_DNENT))
            ' The item order differs from the constant order, but every consumer reads the item
            ' Value rather than the index, so only index 0 carries meaning.
            .Items.Add(New ComboItem(0, Nothing, "最終処分未入力リスト", "最終処分未入力リスト", WEBLIST_LST_FNENT))
            .Items.Add(New ComboItem(0, Nothing, "未送信リスト", "未送信リスト", WEBLIST_LST_UNSNT))
            .Items.Add(New ComboItem(0, Nothing, "エラーリスト", "エラーリスト", WEBLIST_LST_ERR))
            ' DropDownList prevents typing a value that has no report kind.
            .DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        End With
    End Sub
#End Region
#Region "印刷処理"
    ''' <summary>
    ''' 印刷処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DoPrint_()
        Dim iKbn As Integer
        Dim sSta As String = ""
        Dim sEnd As String = ""
        Dim sPath As String = ""
        Dim sFile As String = ""

        ' Rejects the blank item and index -1 before SelectedItem is read, since at -1 there is no
        ' item to take a Value from.
        If Me.cmbReport.SelectedIndex <= 0 Then
            MessageBox.Show(WEBLIST_MSG_NONE, WEBLIST_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Exit Sub
        End If

        iKbn = CInt(cmbReport.SelectedItem.Value)

        Select Case iKbn
            Case Is = WEBLIST_LST_NONE
                MessageBox.Show(WEBLIST_MSG_NONE, WEBLIST_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Exit Sub

            ' The reservation list needs no date, so sSta and sEnd stay empty.
            Case Is = WEBLIST_LST_RESEV

            Case Is = WEBLIST_LST_TRANS                         '送信済み
                If Not DateStart_(WEBLIST_LST_TRANS, sSta, sEnd) Then Exit Sub

            Case Is = WEBLIST_LST_ERR                           'エラー
                ' DateStart_ has no branch for the error list, so this call always returns True
                ' and both dates stay empty.
                If Not DateStart_(WEBLIST_LST_ERR, sSta, sEnd) Then Exit Sub

            Case Is = WEBLIST_LST_CNENT                         '運搬終了未入力
                If Not DateStart_(WEBLIST_LST_CNENT, sSta, sEnd) Then Exit Sub

            Case Is = WEBLIST_LST_DNENT                         '処分終了未入力
                If Not DateStart_(WEBLIST_LST_DNENT, sSta, sEnd) Then Exit Sub

            Case Is = WEBLIST_LST_UNSNT
                If Not DateStart_(WEBLIST_LST_UNSNT, sSta, sEnd) Then Exit Sub

            Case Is = WEBLIST_LST_FNENT
                If Not DateStart_(WEBLIST_LST_FNENT, sSta, sEnd) Then Exit Sub

            Case Else                                           'その他
                MessageBox.Show(WEBLIST_MSG_NONE, WEBLIST_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Exit Sub

        End Select

        ' Only the reservation list calls MaintenanceEx with the third argument True; on failure
        ' both branches end the method without writing or previewing anything.
        If iKbn = WEBLIST_LST_RESEV Then

            If Not m_cWeb.MaintenanceEx(True, True, True, False) Then Exit Sub

        Else
            If Not m_cWeb.MaintenanceEx(True, True, False, False) Then GoTo Cls_Cancel

        End If

        ' The name joins the RALBETO ID and machine name, e.g. RalbetoID 12 on computer PC01 gives
        ' "RALBETO_ASP_12_PC01_YoyakuList.dat".
        sFile = "RALBETO_ASP_" & m_cWeb.Get_RalbetoID & "_" & My.Computer.Name & "_" & WEBLIST_FILE
        sPath = m_cWeb.GetSanpaiLocalTextPath

        '*既に印刷対象のデータが存在しないか確認する
        If File.Exists(sPath & WEBLIST_FILE) Then File.Delete(sPath & WEBLIST_FILE)
        m_cWeb.EdiYoyakuList(iKbn, sSta, sEnd, sFile)

        ' A file of two bytes or fewer counts as having no rows, so an empty or near-empty file
        ' leads to the message below instead of a preview.
        If File.Exists(sPath & WEBLIST_FILE) AndAlso New System.IO.FileInfo(sPath & WEBLIST_FILE).Length > 2 Then
            Using aChild As New frmPrintPreviewSO
                '*2013.11.07 処分日修正で引数追加 (sSta,sEnd)
                '*2013.08.20 廃棄物数量を確定者に固定する設定追加 (chkQuant.Checked,chkPrint.Checked))
                aChild.SetWebKbn = m_iWeb
                ' SetPrint receives the report kind; the check boxes are passed by Checked state
                ' even when DoEnabled_ has disabled them, unlike in btnView_Click.
                aChild.SetPrint = CInt(cmbReport.SelectedItem.Value)
                aChild.SetDateSta = sSta
                aChild.SetDateEnd = sEnd
                aChild.SetQuanty = chkQuant.Checked
                aChild.SetIdentity = chkPrint.Checked
                aChild.SetUserID = My.Settings.UserID
                aChild.ShowDialog(Me)
            End Using

        Else
            '*無い時
            MessageBox.Show("印刷対象データがありませんでした。", WEBLIST_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

        End If

' Target of the non-reservation MaintenanceEx failure; it simply ends the method.
Cls_Cancel:
    End Sub
#End Region
#Region "入力内容チェック"
    ''' <summary>
    ''' 入力内容チェック
    ''' </summary>
    ''' <param name="iPrn">帳票種別</param>
    ''' <param name="sSta">対象日付</param>
    ''' <returns>True:OK / False:NG</returns>
    ''' <remarks></remarks>
    Private Function DateStart_(ByVal iPrn As Integer, ByRef sSta As String, ByRef sEnd As String) As Boolean
        ' Returns False after showing a message when a needed date is missing; kinds with no
        ' branch below pass through as True with the ByRef strings untouched.
        DateStart_ = False

        Select Case iPrn
            Case Is = WEBLIST_LST_TRANS                 '送信済み
                ' Both Nothing and a value whose text is not a date count as missing; valid dates
                ' are handed on as yyyy/MM/dd text.
                If dteTrans.Value Is Nothing OrElse Not IsDate(dteTrans.Value.ToString) Then
                    MessageBox.Show("送信日が未入力です。", WEBLIST_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                    Exit Function
                End If
                sSta = dteTrans.Value.ToString("yyyy/MM/dd")
                sEnd = ""

            Case Is = WEBLIST_LST_CNENT,
                WEBLIST_LST_DNENT,
                WEBLIST_LST_UNSNT,
                WEBLIST_LST_FNENT                       '引渡日
                ' The four date-range lists need both ends of the issue-date range; nothing checks
                ' that the start is on or before the end.
                If dteMdateSta.Value Is Nothing OrElse dteMdateEnd.Value Is Nothing OrElse _
                        Not IsDate(dteMdateSta.Value.ToString) OrElse Not IsDate(dteMdateEnd.Value.ToString) Then
                    MessageBox.Show("交付日が未入力です。", WEBLIST_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                    Exit Function
                End If
                sSta = dteMdateSta.Value.ToString("yyyy/MM/dd")
                sEnd = dteMdateEnd.Value.ToString("yyyy/MM/dd")
        End Select

        DateStart_ = True
    End Function
#End Region
#Region "帳票振り分け"
    ''' <summary>
    ''' 帳票振り分け
    ''' </summary>
    ''' <param name="iKbn">帳票種別</param>
    ''' <remarks></remarks>
    Private Sub DoEnabled_(ByVal iKbn As Integer)
        '*IO制御
        For Each ct As Control In Me.Controls
            '**一覧・ボタン・ラベル以外
            If ct.Name.ToLower <> "cmbreport" Then
                ' Only direct children of the form are visited, and Buttons and Labels are
                ' skipped, leaving btnView to cmbReport_SelectedIndexChanged.
                If TypeOf ct Is Button OrElse TypeOf ct Is Label Then Continue For

                Select Case ct.Name.ToLower
                    Case "dtetrans", "dtemdatesta", "dtemdateend"
                        ' Every report change first resets the three date boxes to a SteelBlue
                        ' border and a single-space Text; the cast relies on those three names
                        ' belonging to GrapeCity Date controls.
                        CType(ct, GrapeCity.Win.Input.Date).SingleBorderColor = Color.SteelBlue
                        ct.Text = " "
                End Select

                Select Case iKbn
                    '*新規
                    Case Is = 0
                        ' Kind 0, the blank item, enables every remaining input.
                        ct.Enabled = True

                    ' Reservation list: only chkQuant stays usable.
                    Case Is = WEBLIST_LST_RESEV
                        Select Case ct.Name.ToLower
                            Case "chkquant"
                                ct.Enabled = True

                            Case "dtemdatesta", "dtemdateend", "dtetrans"
                                ct.Enabled = False
                                ' Disabled date boxes get a DarkGray border, replacing the
                                ' SteelBlue set above.
                                CType(ct, GrapeCity.Win.Input.Date).SingleBorderColor = Color.DarkGray
                            Case Else
                                ct.Enabled = False
                        End Select

                    ' Sent list: the send date and chkQuant.
                    Case Is = WEBLIST_LST_TRANS
                        Select Case ct.Name.ToLower
                            Case "chkquant", "dtetrans"
                                ct.Enabled = True
                            Case "dtemdatesta", "dtemdateend"
                                ct.Enabled = False
                                CType(ct, GrapeCity.Win.Input.Date).SingleBorderColor = Color.DarkGray
                            Case Else
                                ct.Enabled = False
                        End Select

                    ' Error list: only chkPrint.
                    Case Is = WEBLIST_LST_ERR
                        Select Case ct.Name.ToLower
                            Case "chkprint"
                                ct.Enabled = True

                            Case "dtemdatesta", "dtemdateend", "dtetrans"
                                ct.Enabled = False
                                CType(ct, GrapeCity.Win.Input.Date).SingleBorderColor = Color.DarkGray
                            Case Else
                                ct.Enabled = False
                        End Select

                    ' Date-range lists: both issue dates and both check boxes.
                    Case Is = WEBLIST_LST_CNENT,
                        WEBLIST_LST_DNENT,
                        WEBLIST_LST_UNSNT,
                        WEBLIST_LST_FNENT
                        Select Case ct.Name.ToLower
                            Case "dtemdatesta", "dtemdateend", "chkprint", "chkquant"
                                ct.Enabled = True

                            Case "dtetrans"
                                ct.Enabled = False
                                CType(ct, GrapeCity.Win.Input.Date).SingleBorderColor = Color.DarkGray
                            Case Else
                                ct.Enabled = False
                        End Select

                    Case Else
                        ' Any unknown kind disables every input.
                        ct.Enabled = False
                End Select
            End If
        Next
    End Sub
#End Region

End Class
