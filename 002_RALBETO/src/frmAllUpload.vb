' Uploads chosen local master tables in bulk through a Cls_WebData object while showing progress.
' The caller sets SetWebKbn before the form loads. Load builds m_cWeb from that value, counts the
' checkboxes placed directly on the form and wires them to a counter feeding pgbMain. On Run,
' DoUpload_ calls MaintenanceEx once, then visits the checkboxes in a fixed order: for each ticked
' one, a DoUp…_ method reads its whole table and passes each row to Edi_UpDate, and Edi_UpLoad is
' called afterwards. The shared m_bEsc flag, set by Escape and noticed through
' Application.DoEvents, stops the run between rows and between tables.
Option Explicit On
Option Strict On

Public Class frmAllUpload

#Region "定数"

    ' メッセージタイトル
    Private Const ALLUPLOAD_MSG_TITLE As String = "ＡＳＰ一括アップロード"

#End Region

#Region "変数"
    ''' <summary>
    ''' Value given through SetWebKbn. Load passes it to the Cls_WebData constructor, and DoUpload_
    ''' does nothing while it is 0. It must be set before the form is shown, since m_cWeb is built
    ''' only once, in Load.
    ''' </summary>
    Private m_iWeb As Integer = 0
    ''' <summary>
    ''' Created in Load and disposed in FormClosed. Every MaintenanceEx, Edi_UpDate and Edi_UpLoad
    ''' call in the form goes through this one instance.
    ''' </summary>
    Private m_cWeb As Cls_WebData = Nothing
    ''' <summary>
    ''' Denominator for pgbMain and LblMain. SetCheckBox_ starts it at the number of checkboxes on
    ''' the form, and CheckboxChecked_ moves it by one on each tick change. DoUpload_ copies it into
    ''' pgbMain.Maximum at the start of a run.
    ''' </summary>
    Private m_iCheck As Integer = 0
    ''' <summary>
    ''' Cancel flag shared by the KeyDown handler and the upload loops. DoUpload_ clears it before a
    ''' run, and ErrorExit uses it to tell an Escape stop from the other exits.
    ''' </summary>
    Private m_bEsc As Boolean = False

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' Write-only, and it only stores the value. Changing it after Load affects the zero check in
    ''' DoUpload_ but not m_cWeb, which keeps the value it was built with.
    ''' </summary>
    Public WriteOnly Property SetWebKbn() As Integer
        Set(ByVal value As Integer)
            m_iWeb = value
        End Set
    End Property

    ''' <summary>
    ''' Writes straight into the application-wide My.Settings.UserID rather than into a field of
    ''' this form, so any other code reading that setting sees the new value.
    ''' </summary>
    Public WriteOnly Property SetUserID() As Integer
        Set(ByVal value As Integer)
            My.Settings.UserID = value
        End Set
    End Property


#End Region

    ''' <summary>
    ''' Saves the window position first so the next Load can restore it with CFormPosEx.Move. It
    ''' then disposes the m_cWeb created in Load before disposing the form itself.
    ''' </summary>
    Private Sub frmAllUpload_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Dim cFormSize As New CFormPosEx

        Call cFormSize.Save(Me)

        m_cWeb.Dispose()

        MyBase.Dispose()
    End Sub

    ' フォームＫｅｙｄｏｗｎ
    Private Sub frmAllUpload_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' イベント処理中断フラグ
        Select Case e.KeyCode
            ' Escape only raises the flag; nothing stops at once. The row loops check it after
            ' each row and DoUpload_ checks it after each table. The key press can only be handled
            ' mid-run because those loops call Application.DoEvents.
            Case Keys.Escape
                ' 中断
                m_bEsc = True
        End Select
    End Sub

    ''' <summary>
    ''' Order matters here. m_cWeb must exist before its AspKbn is read for the title. SetCheckBox_
    ''' must run before SetProgressBar_ and SetLabel_, because both read the m_iCheck value it sets.
    ''' </summary>
    Private Sub frmAllUpload_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        m_cWeb = New Cls_WebData(m_iWeb)

        Me.Text += CWebUtl.SystemTitle(m_cWeb.AspKbn)

        Call SetCheckBox_()

        Call SetProgressBar_()

        Call SetLabel_()

        Dim cFormSize As New CFormPosEx

        If cFormSize.Move(Me) = False Then
            ' サイズを移動できなければ、中央へ
            cFormSize.CenterWindow(Me, Nothing, 0, 0)
        End If
    End Sub

    Private Sub btnRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRun.Click
        ' Only a Yes answer starts the run; No leaves the form, the count and the bars untouched.
        If MessageBox.Show("登録しますがよろしいですか？", ALLUPLOAD_MSG_TITLE, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Call DoUpload_()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing raises FormClosed, which saves the window position and disposes m_cWeb.
        Me.Close()
    End Sub

    Private Sub btnAllon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllon.Click
        ' Only controls whose parent is the form itself are visited, so checkboxes inside
        ' containers are not touched. Setting Checked raises CheckedChanged only when the state
        ' actually flips, so CheckboxChecked_ keeps m_iCheck in step without double counting. For
        ' example, with 25 boxes of which 20 are ticked, 5 events fire and m_iCheck rises by 5.
        For Each n As Object In Me.Controls
            If TypeOf n Is CheckBox = True Then
                CType(n, CheckBox).Checked = True
            End If
        Next

        ' Collapsing Maximum onto Minimum empties the bars so no stale progress from an earlier
        ' run shows. Value is set afterwards so it stays inside the new range. DoUpload_ restores
        ' pgbMain.Maximum from m_iCheck at the start of each run.
        pgbMain.Maximum = pgbMain.Minimum
        pgbMain.Value = pgbMain.Minimum

        pgbSub.Maximum = pgbSub.Minimum
        pgbSub.Value = pgbSub.Minimum
    End Sub

    Private Sub btnAlloff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAlloff.Click
        ' Same as btnAllon_Click in reverse: each box that flips from ticked to unticked fires
        ' CheckboxChecked_ once, lowering m_iCheck by one, and the bars are emptied the same way.
        For Each n As Object In Me.Controls
            If TypeOf n Is CheckBox = True Then
                CType(n, CheckBox).Checked = False
            End If
        Next

        pgbMain.Maximum = pgbMain.Minimum
        pgbMain.Value = pgbMain.Minimum

        pgbSub.Maximum = pgbSub.Minimum
        pgbSub.Value = pgbSub.Minimum
    End Sub

    ''' <summary>
    ''' Attached by AddHandler in SetCheckBox_, not through Handles. Each call moves the count by
    ''' exactly one because CheckedChanged fires once per real change. The label then shows the
    ''' selected count over 0 until DoUpload_ rewrites it as done over total.
    ''' </summary>
    Private Sub CheckboxChecked_(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If CType(sender, CheckBox).Checked = True Then
            m_iCheck += 1
        Else
            m_iCheck -= 1
        End If

        LblMain.Text = m_iCheck.ToString & " / 0"
    End Sub

    ' チェックボックスに状態変更ハンドラを追加
    Private Sub SetCheckBox_()
        ' Every checkbox found is counted whether ticked or not, so the starting value equals the
        ' number of checkboxes directly on the form, not the number currently ticked. Changes
        ' after this point are tracked by CheckboxChecked_.
        m_iCheck = 0

        For Each n As Object In Me.Controls
            If TypeOf n Is CheckBox = True Then
                m_iCheck += 1
                ' Runs once, from Load. Calling SetCheckBox_ again would attach a second handler
                ' to each box, and every tick change would then move m_iCheck by two.
                AddHandler CType(n, CheckBox).CheckedChanged, AddressOf CheckboxChecked_
            End If
        Next
    End Sub

    Private Sub SetProgressBar_()
        With pgbMain
            ' pgbMain spans 0 to m_iCheck, one step per table; for example, 25 checkboxes give a
            ' range of 0 to 25.
            .Maximum = m_iCheck
            .Minimum = 0
        End With

        With pgbSub
            ' pgbSub starts with an empty range of 0 to 0; each DoUp…_ method later sets its
            ' Maximum to that table's row count.
            .Maximum = 0
            .Minimum = 0
        End With
    End Sub

    Private Sub SetLabel_()
        ' Shows the starting count over 0 and clears the per-table label until a run begins.
        LblMain.Text = m_iCheck.ToString & " / 0"
        Me.lblSub.Text = ""
    End Sub

    Private Sub DoUpload_()
        ' A web value of 0 returns before the cursor or buttons are touched, so there is nothing
        ' to restore and the ErrorExit cleanup is not needed.
        Select Case m_iWeb
            Case 0
                Exit Sub
        End Select

        ' The loops below call Application.DoEvents, so clicks are processed mid-run. Disabling
        ' these four buttons keeps a second run, a close or a select-all/none from starting
        ' through them until ErrorExit enables them again.
        Me.Cursor = Cursors.WaitCursor

        btnRun.Enabled = False
        btnClose.Enabled = False
        btnAllon.Enabled = False
        btnAlloff.Enabled = False

        ' イベント処理中断フラグ初期化
        m_bEsc = False

        ' プログレスバーＭＡＸＭＩＮ設定
        pgbMain.Maximum = m_iCheck
        ' Both bars restart from their minimum. With 3 tables ticked, m_iCheck is 3, pgbMain runs
        ' from 0 to 3, and LblMain reads 0 / 3, then 1 / 3 after the first table, and so on.
        pgbMain.Value = pgbMain.Minimum
        pgbSub.Value = pgbSub.Minimum

        ' ラベル表示
        LblMain.Text = "0 / " & m_iCheck.ToString

        ' Edi_Upload前処理
        If m_cWeb.MaintenanceEx(True, True, False, False) = True Then

            ' Reached only when MaintenanceEx returned True. When it returns False, the whole
            ' table sequence and the success message are skipped and control falls to ErrorExit.
            ' pgbSub is zeroed before each table while its Maximum still holds the previous
            ' table's row count.
            pgbSub.Value = 0

            ' Each table block follows the same steps: tint the box, run its row loop, advance
            ' pgbMain and LblMain, let the UI repaint, call Edi_UpLoad, then restore the colour.
            ' An unticked box is skipped entirely and does not advance pgbMain. The increment
            ' relies on m_iCheck being at least the number of ticked boxes, since ProgressBar
            ' rejects a Value above Maximum with ArgumentOutOfRangeException.
            If Me.chkM01.Checked = True Then
                ' チェックマークのあるマスターは反映
                Me.chkM01.BackColor = Color.LightGreen

                ' 排出事業者マスター
                Call DoUpm01_()

                ' プログレスバー進捗
                pgbMain.Value += 1

                ' ラベル表示
                LblMain.Text = pgbMain.Value.ToString & " / " & m_iCheck.ToString

                ' DoEvents lets the green tint, bar and label paint, and lets a pending Escape
                ' reach KeyDown, before Edi_UpLoad runs.
                Application.DoEvents()

                ' Edi_UpLoad呼び出し
                m_cWeb.Edi_UpLoad()

                ' Edi_UpLoad has already run by this point even when Escape cut the row loop
                ' short. Rows passed to Edi_UpDate before the stop are therefore still followed by
                ' the upload call; the stop itself is checked just below.
                Me.chkM01.BackColor = SystemColors.Control
            End If

            ' イベント処理中断
            If m_bEsc = True Then
                ' Jumping to ErrorExit skips all later tables and the success message; tables
                ' already handled are not undone.
                GoTo ErrorExit
            End If

            pgbSub.Value = 0

            If Me.chkM02.Checked = True Then
                ' Second table block; its row loop starts from the pgbSub value of 0 set just
                ' before the check.
                Me.chkM02.BackColor = Color.LightGreen

                ' 排出事業場
                Call DoUpm02_()

                ' プログレスバー進捗
                pgbMain.Value += 1

                ' ラベル表示
                LblMain.Text = pgbMain.Value.ToString & " / " & m_iCheck.ToString

                Application.DoEvents()

                ' Edi_UpLoad呼び出し
                m_cWeb.Edi_UpLoad()

                Me.chkM02.BackColor = SystemColors.Control
            End If

            ' イベント処理中断
            If m_bEsc = True Then
                GoTo ErrorExit
            End If

            pgbSub.Value = 0

            ' m03 comes third. The order of these blocks, not the checkbox layout, fixes the order
            ' of the Edi_UpDate and Edi_UpLoad calls.
            If Me.chkM03.Checked = True Then
                ' チェックマークのあるマスターは反映
                Me.chkM03.BackColor = Color.LightGreen

                ' 運搬受託者
                Call DoUpm03_()

                ' プログレスバー進捗
                pgbMain.Value += 1

                ' ラベル表示
                LblMain.Text = pgbMain.Value.ToString & " / " & m_iCheck.ToString

                Application.DoEvents()

                ' Edi_UpLoad呼び出し
                m_cWeb.Edi_UpLoad()

                Me.chkM03.BackColor = SystemColors.Control
            End If

            ' イベント処理中断
            If m_bEsc = True Then
                GoTo ErrorExit
            End If

            pgbSub.Value = 0

            ' Its row loop passes code 6 to Edi_UpDate, not 4, so the code argument is set inside
            ' each DoUp…_ method rather than derived from the checkbox name.
            If Me.chkM04.Checked = True Then
                ' チェックマークのあるマスターは反映
                Me.chkM04.BackColor = Color.LightGreen

                ' 積替保管場所
                Call DoUpm04_()

                ' プログレスバー進捗
                pgbMain.Value += 1

                ' ラベル表示
                LblMain.Text = pgbMain.Value.ToString & " / " & m_iCheck.ToString

                Application.DoEvents()

                ' Edi_UpLoad呼び出し
                m_cWeb.Edi_UpLoad()

                Me.chkM04.BackColor = SystemColors.Control
            End If

            ' イベント処理中断
            If m_bEsc = True Then
                GoTo ErrorExit
            End If

            pgbSub.Value = 0

            If Me.chkM05.Checked = True Then
                ' チェックマークのあるマスターは反映
                Me.chkM05.BackColor = Color.LightGreen

                ' 処分受託者
                Call DoUpm05_()

                ' プログレスバー進捗
                pgbMain.Value += 1

                ' ラベル表示
                LblMain.Text = pgbMain.Value.ToString & " / " & m_iCheck.ToString

                Application.DoEvents()

                ' Edi_UpLoad呼び出し
                m_cWeb.Edi_UpLoad()

                Me.chkM05.BackColor = SystemColors.Control
            End If

            ' イベント処理中断
            If m_bEsc = True Then
                GoTo ErrorExit
            End If

            pgbSub.Value = 0

            If Me.chkM06.Checked = True Then
                ' チェックマークのあるマスターは反映
                Me.chkM06.BackColor = Color.LightGreen

                ' 処分場
                Call DoUpm06_()

                ' プログレスバー進捗
                pgbMain.Value += 1

                ' ラベル表示
                LblMain.Text = pgbMain.Value.ToString & " / " & m_iCheck.ToString

                Application.DoEvents()

                ' Edi_UpLoad呼び出し
                m_cWeb.Edi_UpLoad()

                Me.chkM06.BackColor = SystemColors.Control
            End If

            ' イベント処理中断
            If m_bEsc = True Then
                GoTo ErrorExit
            End If

            pgbSub.Value = 0

            ' chkM03no is visited after chkM06 even though its row code, 4, lies between those of
            ' m03 and m04, so code order and block order differ.
            If Me.chkM03no.Checked = True Then
                ' チェックマークのあるマスターは反映
                Me.chkM03no.BackColor = Color.LightGreen

                ' 運搬許可番号
                Call DoUpm03no_()

                ' プログレスバー進捗
                pgbMain.Value += 1

                ' ラベル表示
                LblMain.Text = pgbMain.Value.ToString & " / " & m_iCheck.ToString

                Application.DoEvents()

                ' Edi_UpLoad呼び出し
                m_cWeb.Edi_UpLoad()

                Me.chkM03no.BackColor = SystemColors.Control
            End If

            ' イベント処理中断
            If m_bEsc = True Then
                GoTo ErrorExit
            End If

            pgbSub.Value = 0

            If Me.chkM06no.Checked = True Then
                ' チェックマークのあるマスターは反映
                Me.chkM06no.BackColor = Color.LightGreen

                ' 処分許可番号
                Call DoUpm06no_()

                ' プログレスバー進捗
                pgbMain.Value += 1

                ' ラベル表示
                LblMain.Text = pgbMain.Value.ToString & " / " & m_iCheck.ToString

                Application.DoEvents()

                ' Edi_UpLoad呼び出し
                m_cWeb.Edi_UpLoad()

                Me.chkM06no.BackColor = SystemColors.Control
            End If

            ' イベント処理中断
            If m_bEsc = True Then
                GoTo ErrorExit
            End If

            pgbSub.Value = 0

            If Me.chkM10.Checked = True Then
                ' チェックマークのあるマスターは反映
                Me.chkM10.BackColor = Color.LightGreen

                ' マニ廃棄物種類
                Call DoUpm10_()

                ' プログレスバー進捗
                pgbMain.Value += 1

                ' ラベル表示
                LblMain.Text = pgbMain.Value.ToString & " / " & m_iCheck.ToString

                Application.DoEvents()

                ' Edi_UpLoad呼び出し
                m_cWeb.Edi_UpLoad()

                Me.chkM10.BackColor = SystemColors.Control
            End If

            ' イベント処理中断
            If m_bEsc = True Then
                GoTo ErrorExit
            End If

            pgbSub.Value = 0

            If Me.chkM101.Checked = True Then
                ' チェックマークのあるマスターは反映
                Me.chkM101.BackColor = Color.LightGreen

                ' 廃棄物種類
                Call DoUpm101_()

                ' プログレスバー進捗
                pgbMain.Value += 1

                ' ラベル表示
                LblMain.Text = pgbMain.Value.ToString & " / " & m_iCheck.ToString

                Application.DoEvents()

                ' Edi_UpLoad呼び出し
                m_cWeb.Edi_UpLoad()

                Me.chkM101.BackColor = SystemColors.Control
            End If

            ' イベント処理中断
            If m_bEsc = True Then
                GoTo ErrorExit
            End If

            pgbSub.Value = 0

            If Me.chkM102.Checked = True Then
                ' チェックマークのあるマスターは反映
                Me.chkM102.BackColor = Color.LightGreen

                ' 廃棄物名称
                Call DoUpm102_()

                ' プログレスバー進捗
                pgbMain.Value += 1

                ' ラベル表示
                LblMain.Text = pgbMain.Value.ToString & " / " & m_iCheck.ToString

                Application.DoEvents()

                ' Edi_UpLoad呼び出し
                m_cWeb.Edi_UpLoad()

                Me.chkM102.BackColor = SystemColors.Control
            End If

            ' イベント処理中断
            If m_bEsc = True Then
                GoTo ErrorExit
            End If

            pgbSub.Value = 0

            If Me.chkM11.Checked = True Then
                ' チェックマークのあるマスターは反映
                Me.chkM11.BackColor = Color.LightGreen

                ' 荷姿
                Call DoUpm11_()

                ' プログレスバー進捗
                pgbMain.Value += 1

                ' ラベル表示
                LblMain.Text = pgbMain.Value.ToString & " / " & m_iCheck.ToString

                Application.DoEvents()

                ' Edi_UpLoad呼び出し
                m_cWeb.Edi_UpLoad()

                Me.chkM11.BackColor = SystemColors.Control
            End If

            ' イベント処理中断
            If m_bEsc = True Then
                GoTo ErrorExit
            End If

            pgbSub.Value = 0

            If Me.chkM12.Checked = True Then
                ' チェックマークのあるマスターは反映
                Me.chkM12.BackColor = Color.LightGreen

                ' 単位
                Call DoUpm12_()

                ' プログレスバー進捗
                pgbMain.Value += 1

                ' ラベル表示
                LblMain.Text = pgbMain.Value.ToString & " / " & m_iCheck.ToString

                Application.DoEvents()

                ' Edi_UpLoad呼び出し
                m_cWeb.Edi_UpLoad()

                Me.chkM12.BackColor = SystemColors.Control
            End If

            ' イベント処理中断
            If m_bEsc = True Then
                GoTo ErrorExit
            End If

            pgbSub.Value = 0

            If Me.chkM13.Checked = True Then
                ' チェックマークのあるマスターは反映
                Me.chkM13.BackColor = Color.LightGreen

                ' 処理区分
                Call DoUpm13_()

                ' プログレスバー進捗
                pgbMain.Value += 1

                ' ラベル表示
                LblMain.Text = pgbMain.Value.ToString & " / " & m_iCheck.ToString

                Application.DoEvents()

                ' Edi_UpLoad呼び出し
                m_cWeb.Edi_UpLoad()

                Me.chkM13.BackColor = SystemColors.Control
            End If

            ' イベント処理中断
            If m_bEsc = True Then
                GoTo ErrorExit
            End If

            pgbSub.Value = 0

            If Me.chkM131.Checked = True Then
                ' チェックマークのあるマスターは反映
                Me.chkM131.BackColor = Color.LightGreen

                ' 処理方法
                Call DoUpm131_()

                ' プログレスバー進捗
                pgbMain.Value += 1

                ' ラベル表示
                LblMain.Text = pgbMain.Value.ToString & " / " & m_iCheck.ToString

                Application.DoEvents()

                ' Edi_UpLoad呼び出し
                m_cWeb.Edi_UpLoad()

                Me.chkM131.BackColor = SystemColors.Control
            End If

            ' イベント処理中断
            If m_bEsc = True Then
                GoTo ErrorExit
            End If

            pgbSub.Value = 0

            If Me.chkM14.Checked = True Then
                ' チェックマークのあるマスターは反映
                Me.chkM14.BackColor = Color.LightGreen

                ' 地区
                Call DoUpm14_()

                ' プログレスバー進捗
                pgbMain.Value += 1

                ' ラベル表示
                LblMain.Text = pgbMain.Value.ToString & " / " & m_iCheck.ToString

                Application.DoEvents()

                ' Edi_UpLoad呼び出し
                m_cWeb.Edi_UpLoad()

                Me.chkM14.BackColor = SystemColors.Control
            End If

            ' イベント処理中断
            If m_bEsc = True Then
                GoTo ErrorExit
            End If

            pgbSub.Value = 0

            If Me.chkM17.Checked = True Then
                ' チェックマークのあるマスターは反映
                Me.chkM17.BackColor = Color.LightGreen

                ' 有害物質
                Call DoUpm17_()

                ' プログレスバー進捗
                pgbMain.Value += 1

                ' ラベル表示
                LblMain.Text = pgbMain.Value.ToString & " / " & m_iCheck.ToString

                Application.DoEvents()

                ' Edi_UpLoad呼び出し
                m_cWeb.Edi_UpLoad()

                Me.chkM17.BackColor = SystemColors.Control
            End If

            ' イベント処理中断
            If m_bEsc = True Then
                GoTo ErrorExit
            End If

            pgbSub.Value = 0

            If Me.chkM19.Checked = True Then
                ' チェックマークのあるマスターは反映
                Me.chkM19.BackColor = Color.LightGreen

                ' 形状
                Call DoUpm19_()

                ' プログレスバー進捗
                pgbMain.Value += 1

                ' ラベル表示
                LblMain.Text = pgbMain.Value.ToString & " / " & m_iCheck.ToString

                Application.DoEvents()

                ' Edi_UpLoad呼び出し
                m_cWeb.Edi_UpLoad()

                Me.chkM19.BackColor = SystemColors.Control
            End If

            ' イベント処理中断
            If m_bEsc = True Then
                GoTo ErrorExit
            End If

            pgbSub.Value = 0

            ' The remaining blocks read tables through the M_Car, M_Carkind, M_Person, Bsec,
            ' Btanto and tanto adapters, with the same steps as above.
            If Me.chkMcar.Checked = True Then
                ' チェックマークのあるマスターは反映
                Me.chkMcar.BackColor = Color.LightGreen

                ' 車両
                Call DoUpmcar_()

                ' プログレスバー進捗
                pgbMain.Value += 1

                ' ラベル表示
                LblMain.Text = pgbMain.Value.ToString & " / " & m_iCheck.ToString

                Application.DoEvents()

                ' Edi_UpLoad呼び出し
                m_cWeb.Edi_UpLoad()

                Me.chkMcar.BackColor = SystemColors.Control
            End If

            ' イベント処理中断
            If m_bEsc = True Then
                GoTo ErrorExit
            End If

            pgbSub.Value = 0

            If Me.chkMcarKind.Checked = True Then
                ' チェックマークのあるマスターは反映
                Me.chkMcarKind.BackColor = Color.LightGreen

                ' 車種
                Call DoUpmcarkind_()

                ' プログレスバー進捗
                pgbMain.Value += 1

                ' ラベル表示
                LblMain.Text = pgbMain.Value.ToString & " / " & m_iCheck.ToString

                Application.DoEvents()

                ' Edi_UpLoad呼び出し
                m_cWeb.Edi_UpLoad()

                Me.chkMcarKind.BackColor = SystemColors.Control
            End If

            ' イベント処理中断
            If m_bEsc = True Then
                GoTo ErrorExit
            End If

            pgbSub.Value = 0

            If Me.chkMPerson.Checked = True Then
                ' チェックマークのあるマスターは反映
                Me.chkMPerson.BackColor = Color.LightGreen

                ' 運搬担当者
                Call DoUpmperson_()

                ' プログレスバー進捗
                pgbMain.Value += 1

                ' ラベル表示
                LblMain.Text = pgbMain.Value.ToString & " / " & m_iCheck.ToString

                Application.DoEvents()

                ' Edi_UpLoad呼び出し
                m_cWeb.Edi_UpLoad()

                Me.chkMPerson.BackColor = SystemColors.Control
            End If

            ' イベント処理中断
            If m_bEsc = True Then
                GoTo ErrorExit
            End If

            pgbSub.Value = 0

            If Me.chkBsec.Checked = True Then
                ' チェックマークのあるマスターは反映
                Me.chkBsec.BackColor = Color.LightGreen

                ' 部署
                Call DoUpbsec_()

                ' プログレスバー進捗
                pgbMain.Value += 1

                ' ラベル表示
                LblMain.Text = pgbMain.Value.ToString & " / " & m_iCheck.ToString

                Application.DoEvents()

                ' Edi_UpLoad呼び出し
                m_cWeb.Edi_UpLoad()

                Me.chkBsec.BackColor = SystemColors.Control
            End If

            ' イベント処理中断
            If m_bEsc = True Then
                GoTo ErrorExit
            End If

            pgbSub.Value = 0

            If Me.chkBtanto.Checked = True Then
                ' チェックマークのあるマスターは反映
                Me.chkBtanto.BackColor = Color.LightGreen

                ' 担当者
                Call DoUpbtanto_()

                ' プログレスバー進捗
                pgbMain.Value += 1

                ' ラベル表示
                LblMain.Text = pgbMain.Value.ToString & " / " & m_iCheck.ToString

                Application.DoEvents()

                ' Edi_UpLoad呼び出し
                m_cWeb.Edi_UpLoad()

                Me.chkBtanto.BackColor = SystemColors.Control
            End If

            ' イベント処理中断
            If m_bEsc = True Then
                GoTo ErrorExit
            End If

            pgbSub.Value = 0

            If Me.chkM01tanto.Checked = True Then
                ' チェックマークのあるマスターは反映
                Me.chkM01tanto.BackColor = Color.LightGreen

                ' 排出事業者担当者
                Call DoUpm01tanto_()

                ' プログレスバー進捗
                pgbMain.Value += 1

                ' ラベル表示
                LblMain.Text = pgbMain.Value.ToString & " / " & m_iCheck.ToString

                Application.DoEvents()

                ' Edi_UpLoad呼び出し
                m_cWeb.Edi_UpLoad()

                Me.chkM01tanto.BackColor = SystemColors.Control
            End If

            ' イベント処理中断
            If m_bEsc = True Then
                GoTo ErrorExit
            End If

            pgbSub.Value = 0

            ' Last table block. A run that gets past its abort check has visited every checkbox in
            ' the sequence.
            If Me.chkM05tanto.Checked = True Then
                ' チェックマークのあるマスターは反映
                Me.chkM05tanto.BackColor = Color.LightGreen

                ' 処分受託者担当者
                Call DoUpm05tanto_()

                ' プログレスバー進捗
                pgbMain.Value += 1

                ' ラベル表示
                LblMain.Text = pgbMain.Value.ToString & " / " & m_iCheck.ToString

                Application.DoEvents()

                ' Edi_UpLoad呼び出し
                m_cWeb.Edi_UpLoad()

                Me.chkM05tanto.BackColor = SystemColors.Control
            End If

            ' イベント処理中断
            If m_bEsc = True Then
                GoTo ErrorExit
            End If

            ' Success path: both bars are shown full. pgbSub takes whatever Maximum the last row
            ' loop to run gave it.
            pgbMain.Value = pgbMain.Maximum
            pgbSub.Value = pgbSub.Maximum

            ' The message box is modal, so the full bars stay visible until OK is pressed; the
            ' ErrorExit cleanup below then runs on this path too.
            MessageBox.Show("登録できました。", ALLUPLOAD_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

' Shared exit reached three ways: falling through after success, MaintenanceEx returning False, or
' a GoTo after Escape.
ErrorExit:

        Me.Cursor = Cursors.Default

        btnRun.Enabled = True
        btnClose.Enabled = True
        btnAllon.Enabled = True
        btnAlloff.Enabled = True

        ' 中断のときは、ラベルをクリアする
        If m_bEsc = True Then
            ' Only an Escape stop clears the labels. After success, LblMain keeps done over total
            ' and lblSub the last table's count; after a False MaintenanceEx, LblMain keeps 0 over
            ' total.
            LblMain.Text = ""
            lblSub.Text = ""
        End If

        ' Bars are emptied on every exit path. pgbMain.Maximum stays at m_iCheck until the next
        ' run or a select-all/none button changes it.
        pgbMain.Value = pgbMain.Minimum
        pgbSub.Value = pgbSub.Minimum

    End Sub

    ''' <summary>
    ''' Reads the whole m01 table through its TableAdapter, sends each row to Edi_UpDate with code
    ''' 1, and tracks rows on pgbSub and lblSub. Every later DoUp…_ method repeats this pattern with
    ''' its own table and code. With 3 rows, lblSub reads 1 / 3, 2 / 3, then 3 / 3.
    ''' </summary>
    Private Sub DoUpm01_()
        Dim m01 As dsAspData.m01DataTable = Nothing
        Using tmp01 As New dsAspDataTableAdapters.m01TableAdapter
            m01 = tmp01.GetData

            ' The row count becomes the sub-bar range. An empty table gives 0, so the loop body
            ' never runs and the bar stays at 0.
            pgbSub.Maximum = m01.Count

            For Each r As dsAspData.m01Row In m01
                ' The trailing arguments 1, True and False are the same in every DoUp…_ method;
                ' only the row type and the second argument change.
                m_cWeb.Edi_UpDate(r, 1, 1, True, False)

                pgbSub.Value += 1

                lblSub.Text = pgbSub.Value.ToString & " / " & m01.Count.ToString

                ' Lets the label repaint and lets an Escape press reach KeyDown, which is the only
                ' way m_bEsc can change while this loop runs.
                Application.DoEvents()

                If m_bEsc = True Then
                    ' Stops before the remaining rows; rows already passed to Edi_UpDate are not
                    ' rolled back here.
                    Exit For
                End If
            Next r

            ' The sub-bar is filled to Maximum even after an Escape stop, so a full bar does not
            ' by itself mean every row was sent.
            pgbSub.Value = pgbSub.Maximum
        End Using

        ' The filled data table outlives the adapter's Using block, so it is disposed separately
        ' once the loop is over. The adapter itself is released by End Using.
        If m01 IsNot Nothing Then
            m01.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Run by the chkM02 block in DoUpload_; reads the m02 table and passes code 2, otherwise the
    ''' same as DoUpm01_.
    ''' </summary>
    Private Sub DoUpm02_()
        Dim m02 As dsAspData.m02DataTable = Nothing
        Using tmp02 As New dsAspDataTableAdapters.m02TableAdapter
            m02 = tmp02.GetData

            pgbSub.Maximum = m02.Count

            For Each r As dsAspData.m02Row In m02
                m_cWeb.Edi_UpDate(r, 2, 1, True, False)

                pgbSub.Value += 1

                lblSub.Text = pgbSub.Value.ToString & " / " & m02.Count.ToString

                Application.DoEvents()

                If m_bEsc = True Then
                    Exit For
                End If
            Next r

            pgbSub.Value = pgbSub.Maximum
        End Using

        If m02 IsNot Nothing Then
            m02.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Run by the chkM03 block; reads m03 and passes code 3.
    ''' </summary>
    Private Sub DoUpm03_()
        Dim m03 As dsAspData.m03DataTable = Nothing
        Using tmp03 As New dsAspDataTableAdapters.m03TableAdapter
            m03 = tmp03.GetData

            pgbSub.Maximum = m03.Count

            For Each r As dsAspData.m03Row In m03
                m_cWeb.Edi_UpDate(r, 3, 1, True, False)

                pgbSub.Value += 1

                lblSub.Text = pgbSub.Value.ToString & " / " & m03.Count.ToString

                Application.DoEvents()

                If m_bEsc = True Then
                    Exit For
                End If
            Next r

            pgbSub.Value = pgbSub.Maximum
        End Using

        If m03 IsNot Nothing Then
            m03.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Run by the chkM04 block; reads m04 with the same per-row progress and Escape check as
    ''' DoUpm01_.
    ''' </summary>
    Private Sub DoUpm04_()
        Dim m04 As dsAspData.m04DataTable = Nothing
        Using tmp04 As New dsAspDataTableAdapters.m04TableAdapter
            m04 = tmp04.GetData

            pgbSub.Maximum = m04.Count

            For Each r As dsAspData.m04Row In m04
                ' Code 6 is passed for m04; the number after each row is fixed per method, not
                ' taken from the table name.
                m_cWeb.Edi_UpDate(r, 6, 1, True, False)

                pgbSub.Value += 1

                lblSub.Text = pgbSub.Value.ToString & " / " & m04.Count.ToString

                Application.DoEvents()

                If m_bEsc = True Then
                    Exit For
                End If
            Next r

            pgbSub.Value = pgbSub.Maximum
        End Using

        If m04 IsNot Nothing Then
            m04.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Run by the chkM05 block; reads m05 and passes code 7.
    ''' </summary>
    Private Sub DoUpm05_()
        Dim m05 As dsAspData.m05DataTable = Nothing
        Using tmp05 As New dsAspDataTableAdapters.m05TableAdapter
            m05 = tmp05.GetData

            pgbSub.Maximum = m05.Count

            For Each r As dsAspData.m05Row In m05
                m_cWeb.Edi_UpDate(r, 7, 1, True, False)

                pgbSub.Value += 1

                lblSub.Text = pgbSub.Value.ToString & " / " & m05.Count.ToString

                Application.DoEvents()

                If m_bEsc = True Then
                    Exit For
                End If
            Next r

            pgbSub.Value = pgbSub.Maximum
        End Using

        If m05 IsNot Nothing Then
            m05.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Run by the chkM06 block; reads m06 and passes code 8.
    ''' </summary>
    Private Sub DoUpm06_()
        Dim m06 As dsAspData.m06DataTable = Nothing
        Using tmp06 As New dsAspDataTableAdapters.m06TableAdapter
            m06 = tmp06.GetData

            pgbSub.Maximum = m06.Count

            For Each r As dsAspData.m06Row In m06
                m_cWeb.Edi_UpDate(r, 8, 1, True, False)

                pgbSub.Value += 1

                lblSub.Text = pgbSub.Value.ToString & " / " & m06.Count.ToString

                Application.DoEvents()

                If m_bEsc = True Then
                    Exit For
                End If
            Next r

            pgbSub.Value = pgbSub.Maximum
        End Using

        If m06 IsNot Nothing Then
            m06.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Run by the chkM03no block; reads m03no and passes code 4, the value between m03's 3 and
    ''' m04's 6.
    ''' </summary>
    Private Sub DoUpm03no_()
        Dim m03no As dsAspData.m03noDataTable = Nothing
        Using tmp03no As New dsAspDataTableAdapters.m03noTableAdapter
            m03no = tmp03no.GetData

            pgbSub.Maximum = m03no.Count

            For Each r As dsAspData.m03noRow In m03no
                m_cWeb.Edi_UpDate(r, 4, 1, True, False)

                pgbSub.Value += 1

                lblSub.Text = pgbSub.Value.ToString & " / " & m03no.Count.ToString

                Application.DoEvents()

                If m_bEsc = True Then
                    Exit For
                End If
            Next r

            pgbSub.Value = pgbSub.Maximum
        End Using

        If m03no IsNot Nothing Then
            m03no.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Run by the chkM06no block; reads m06no and passes code 9.
    ''' </summary>
    Private Sub DoUpm06no_()
        Dim m06no As dsAspData.m06noDataTable = Nothing
        Using tmp06no As New dsAspDataTableAdapters.m06noTableAdapter
            m06no = tmp06no.GetData

            pgbSub.Maximum = m06no.Count

            For Each r As dsAspData.m06noRow In m06no
                m_cWeb.Edi_UpDate(r, 9, 1, True, False)

                pgbSub.Value += 1

                lblSub.Text = pgbSub.Value.ToString & " / " & m06no.Count.ToString

                Application.DoEvents()

                If m_bEsc = True Then
                    Exit For
                End If
            Next r

            pgbSub.Value = pgbSub.Maximum
        End Using

        If m06no IsNot Nothing Then
            m06no.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Run by the chkM10 block; reads m10 and passes code 11.
    ''' </summary>
    Private Sub DoUpm10_()
        Dim m10 As dsAspData.m10DataTable = Nothing
        Using tmp10 As New dsAspDataTableAdapters.m10TableAdapter
            m10 = tmp10.GetData

            pgbSub.Maximum = m10.Count

            For Each r As dsAspData.m10Row In m10
                m_cWeb.Edi_UpDate(r, 11, 1, True, False)

                pgbSub.Value += 1

                lblSub.Text = pgbSub.Value.ToString & " / " & m10.Count.ToString

                Application.DoEvents()

                If m_bEsc = True Then
                    Exit For
                End If
            Next r

            pgbSub.Value = pgbSub.Maximum
        End Using

        If m10 IsNot Nothing Then
            m10.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Run by the chkM101 block; reads m101 and passes code 12.
    ''' </summary>
    Private Sub DoUpm101_()
        Dim m101 As dsAspData.m101DataTable = Nothing
        Using tmp101 As New dsAspDataTableAdapters.m101TableAdapter
            m101 = tmp101.GetData

            pgbSub.Maximum = m101.Count

            For Each r As dsAspData.m101Row In m101
                m_cWeb.Edi_UpDate(r, 12, 1, True, False)

                pgbSub.Value += 1

                lblSub.Text = pgbSub.Value.ToString & " / " & m101.Count.ToString

                Application.DoEvents()

                If m_bEsc = True Then
                    Exit For
                End If
            Next r

            pgbSub.Value = pgbSub.Maximum
        End Using

        If m101 IsNot Nothing Then
            m101.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Run by the chkM102 block; reads m102 and passes code 13.
    ''' </summary>
    Private Sub DoUpm102_()
        Dim m102 As dsAspData.m102DataTable = Nothing
        Using tmp102 As New dsAspDataTableAdapters.m102TableAdapter
            m102 = tmp102.GetData

            pgbSub.Maximum = m102.Count

            For Each r As dsAspData.m102Row In m102
                m_cWeb.Edi_UpDate(r, 13, 1, True, False)

                pgbSub.Value += 1

                lblSub.Text = pgbSub.Value.ToString & " / " & m102.Count.ToString

                Application.DoEvents()

                If m_bEsc = True Then
                    Exit For
                End If
            Next r

            pgbSub.Value = pgbSub.Maximum
        End Using

        If m102 IsNot Nothing Then
            m102.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Run by the chkM11 block; reads m11 and passes code 14.
    ''' </summary>
    Private Sub DoUpm11_()
        Dim m11 As dsAspData.m11DataTable = Nothing
        Using tmp11 As New dsAspDataTableAdapters.m11TableAdapter
            m11 = tmp11.GetData

            pgbSub.Maximum = m11.Count

            For Each r As dsAspData.m11Row In m11
                m_cWeb.Edi_UpDate(r, 14, 1, True, False)

                pgbSub.Value += 1

                lblSub.Text = pgbSub.Value.ToString & " / " & m11.Count.ToString

                Application.DoEvents()

                If m_bEsc = True Then
                    Exit For
                End If
            Next r

            pgbSub.Value = pgbSub.Maximum
        End Using

        If m11 IsNot Nothing Then
            m11.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Run by the chkM12 block; reads m12 and passes code 15.
    ''' </summary>
    Private Sub DoUpm12_()
        Dim m12 As dsAspData.m12DataTable = Nothing
        Using tmp12 As New dsAspDataTableAdapters.m12TableAdapter
            m12 = tmp12.GetData

            pgbSub.Maximum = m12.Count

            For Each r As dsAspData.m12Row In m12
                m_cWeb.Edi_UpDate(r, 15, 1, True, False)

                pgbSub.Value += 1

                lblSub.Text = pgbSub.Value.ToString & " / " & m12.Count.ToString

                Application.DoEvents()

                If m_bEsc = True Then
                    Exit For
                End If
            Next r

            pgbSub.Value = pgbSub.Maximum
        End Using

        If m12 IsNot Nothing Then
            m12.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Run by the chkM13 block; reads m13 and passes code 16.
    ''' </summary>
    Private Sub DoUpm13_()
        Dim m13 As dsAspData.m13DataTable = Nothing
        Using tmp13 As New dsAspDataTableAdapters.m13TableAdapter
            m13 = tmp13.GetData

            pgbSub.Maximum = m13.Count

            For Each r As dsAspData.m13Row In m13
                m_cWeb.Edi_UpDate(r, 16, 1, True, False)

                pgbSub.Value += 1

                lblSub.Text = pgbSub.Value.ToString & " / " & m13.Count.ToString

                Application.DoEvents()

                If m_bEsc = True Then
                    Exit For
                End If
            Next r

            pgbSub.Value = pgbSub.Maximum
        End Using

        If m13 IsNot Nothing Then
            m13.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Run by the chkM131 block; reads m131 and passes code 17.
    ''' </summary>
    Private Sub DoUpm131_()
        Dim m131 As dsAspData.m131DataTable = Nothing
        Using tmp131 As New dsAspDataTableAdapters.m131TableAdapter
            m131 = tmp131.GetData

            pgbSub.Maximum = m131.Count

            For Each r As dsAspData.m131Row In m131
                m_cWeb.Edi_UpDate(r, 17, 1, True, False)

                pgbSub.Value += 1

                lblSub.Text = pgbSub.Value.ToString & " / " & m131.Count.ToString

                Application.DoEvents()

                If m_bEsc = True Then
                    Exit For
                End If
            Next r

            pgbSub.Value = pgbSub.Maximum
        End Using

        If m131 IsNot Nothing Then
            m131.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Run by the chkM14 block; reads m14 and passes code 18.
    ''' </summary>
    Private Sub DoUpm14_()
        Dim m14 As dsAspData.m14DataTable = Nothing
        Using tmp14 As New dsAspDataTableAdapters.m14TableAdapter
            m14 = tmp14.GetData

            pgbSub.Maximum = m14.Count

            For Each r As dsAspData.m14Row In m14
                m_cWeb.Edi_UpDate(r, 18, 1, True, False)

                pgbSub.Value += 1

                lblSub.Text = pgbSub.Value.ToString & " / " & m14.Count.ToString

                Application.DoEvents()

                If m_bEsc = True Then
                    Exit For
                End If
            Next r

            pgbSub.Value = pgbSub.Maximum
        End Using

        If m14 IsNot Nothing Then
            m14.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Run by the chkM17 block; reads m17 and passes code 19.
    ''' </summary>
    Private Sub DoUpm17_()
        Dim m17 As dsAspData.m17DataTable = Nothing
        Using tmp17 As New dsAspDataTableAdapters.m17TableAdapter
            m17 = tmp17.GetData

            pgbSub.Maximum = m17.Count

            For Each r As dsAspData.m17Row In m17
                m_cWeb.Edi_UpDate(r, 19, 1, True, False)

                pgbSub.Value += 1

                lblSub.Text = pgbSub.Value.ToString & " / " & m17.Count.ToString

                Application.DoEvents()

                If m_bEsc = True Then
                    Exit For
                End If
            Next r

            pgbSub.Value = pgbSub.Maximum
        End Using

        If m17 IsNot Nothing Then
            m17.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Run by the chkM19 block; reads m19 and passes code 20.
    ''' </summary>
    Private Sub DoUpm19_()
        Dim m19 As dsAspData.m19DataTable = Nothing
        Using tmp19 As New dsAspDataTableAdapters.m19TableAdapter
            m19 = tmp19.GetData

            pgbSub.Maximum = m19.Count

            For Each r As dsAspData.m19Row In m19
                m_cWeb.Edi_UpDate(r, 20, 1, True, False)

                pgbSub.Value += 1

                lblSub.Text = pgbSub.Value.ToString & " / " & m19.Count.ToString

                Application.DoEvents()

                If m_bEsc = True Then
                    Exit For
                End If
            Next r

            pgbSub.Value = pgbSub.Maximum
        End Using

        If m19 IsNot Nothing Then
            m19.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Run by the chkMcar block; reads M_Car and passes code 21. The local names mc and tmpc recur
    ''' in the next two methods, but each is scoped to its own method.
    ''' </summary>
    Private Sub DoUpmcar_()
        Dim mc As dsAspData.M_CarDataTable = Nothing
        Using tmpc As New dsAspDataTableAdapters.M_CarTableAdapter
            mc = tmpc.GetData

            pgbSub.Maximum = mc.Count

            For Each r As dsAspData.M_CarRow In mc
                m_cWeb.Edi_UpDate(r, 21, 1, True, False)

                pgbSub.Value += 1

                lblSub.Text = pgbSub.Value.ToString & " / " & mc.Count.ToString

                Application.DoEvents()

                If m_bEsc = True Then
                    Exit For
                End If
            Next r

            pgbSub.Value = pgbSub.Maximum
        End Using

        If mc IsNot Nothing Then
            mc.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Run by the chkMcarKind block; reads M_Carkind and passes code 22.
    ''' </summary>
    Private Sub DoUpmcarkind_()
        Dim mc As dsAspData.M_CarkindDataTable = Nothing
        Using tmpc As New dsAspDataTableAdapters.M_CarkindTableAdapter
            mc = tmpc.GetData

            pgbSub.Maximum = mc.Count

            For Each r As dsAspData.M_CarkindRow In mc
                m_cWeb.Edi_UpDate(r, 22, 1, True, False)

                pgbSub.Value += 1

                lblSub.Text = pgbSub.Value.ToString & " / " & mc.Count.ToString

                Application.DoEvents()

                If m_bEsc = True Then
                    Exit For
                End If
            Next r

            pgbSub.Value = pgbSub.Maximum
        End Using

        If mc IsNot Nothing Then
            mc.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Run by the chkMPerson block; reads M_Person and passes code 23.
    ''' </summary>
    Private Sub DoUpmperson_()
        Dim mc As dsAspData.M_PersonDataTable = Nothing
        Using tmpc As New dsAspDataTableAdapters.M_PersonTableAdapter
            mc = tmpc.GetData

            pgbSub.Maximum = mc.Count

            For Each r As dsAspData.M_PersonRow In mc
                m_cWeb.Edi_UpDate(r, 23, 1, True, False)

                pgbSub.Value += 1

                lblSub.Text = pgbSub.Value.ToString & " / " & mc.Count.ToString

                Application.DoEvents()

                If m_bEsc = True Then
                    Exit For
                End If
            Next r

            pgbSub.Value = pgbSub.Maximum
        End Using

        If mc IsNot Nothing Then
            mc.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Run by the chkBsec block; reads Bsec and passes code 27. No method in this form passes 24 to
    ''' 26.
    ''' </summary>
    Private Sub DoUpbsec_()
        Dim Bsec As dsAspData.BsecDataTable = Nothing
        Using tmp27 As New dsAspDataTableAdapters.BsecTableAdapter
            Bsec = tmp27.GetData

            pgbSub.Maximum = Bsec.Count

            For Each r As dsAspData.BsecRow In Bsec
                m_cWeb.Edi_UpDate(r, 27, 1, True, False)

                pgbSub.Value += 1

                lblSub.Text = pgbSub.Value.ToString & " / " & Bsec.Count.ToString

                Application.DoEvents()

                If m_bEsc = True Then
                    Exit For
                End If
            Next r

            pgbSub.Value = pgbSub.Maximum
        End Using

        If Bsec IsNot Nothing Then
            Bsec.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Run by the chkBtanto block; reads Btanto and passes code 28.
    ''' </summary>
    Private Sub DoUpbtanto_()
        Dim Btanto As dsAspData.BtantoDataTable = Nothing
        Using tmp28 As New dsAspDataTableAdapters.BtantoTableAdapter
            Btanto = tmp28.GetData

            pgbSub.Maximum = Btanto.Count

            For Each r As dsAspData.BtantoRow In Btanto
                m_cWeb.Edi_UpDate(r, 28, 1, True, False)

                pgbSub.Value += 1

                lblSub.Text = pgbSub.Value.ToString & " / " & Btanto.Count.ToString

                Application.DoEvents()

                If m_bEsc = True Then
                    Exit For
                End If
            Next r

            pgbSub.Value = pgbSub.Maximum
        End Using

        If Btanto IsNot Nothing Then
            Btanto.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Run by the chkM01tanto block; reads m01tanto and passes code 34.
    ''' </summary>
    Private Sub DoUpm01tanto_()
        Dim m01tanto As dsAspData.m01tantoDataTable = Nothing
        Using tmp34 As New dsAspDataTableAdapters.m01tantoTableAdapter
            m01tanto = tmp34.GetData

            pgbSub.Maximum = m01tanto.Count

            For Each r As dsAspData.m01tantoRow In m01tanto
                m_cWeb.Edi_UpDate(r, 34, 1, True, False)

                pgbSub.Value += 1

                lblSub.Text = pgbSub.Value.ToString & " / " & m01tanto.Count.ToString

                Application.DoEvents()

                If m_bEsc = True Then
                    Exit For
                End If
            Next r

            pgbSub.Value = pgbSub.Maximum
        End Using

        If m01tanto IsNot Nothing Then
            m01tanto.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Last row loop, run by the chkM05tanto block; reads m05tanto and passes code 35.
    ''' </summary>
    Private Sub DoUpm05tanto_()
        Dim m05tanto As dsAspData.m05tantoDataTable = Nothing
        Using tmp35 As New dsAspDataTableAdapters.m05tantoTableAdapter
            m05tanto = tmp35.GetData

            pgbSub.Maximum = m05tanto.Count

            For Each r As dsAspData.m05tantoRow In m05tanto
                m_cWeb.Edi_UpDate(r, 35, 1, True, False)

                pgbSub.Value += 1

                lblSub.Text = pgbSub.Value.ToString & " / " & m05tanto.Count.ToString

                Application.DoEvents()

                If m_bEsc = True Then
                    Exit For
                End If
            Next r

            ' Forced full so the bar ends at Maximum before the success path fills it again and
            ' ErrorExit empties it.
            pgbSub.Value = pgbSub.Maximum
        End Using

        If m05tanto IsNot Nothing Then
            m05tanto.Dispose()
        End If
    End Sub

End Class
