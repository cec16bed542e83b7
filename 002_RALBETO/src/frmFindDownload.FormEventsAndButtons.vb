' Implements a manifest search-condition dialog. On load it sets the title and the balloon-tip
' text, wires and fills the combo boxes, calls ReadPara, and restores the saved window position.
' OK calls SetPara and closes with DialogResult.OK. Close returns Cancel without calling SetPara.
' Clear asks for confirmation and then resets every input, and FindData reads and writes the
' m_tagPara field.
Partial Public Class frmFindDownload
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' コンボボックスフォーカス消失時のエラーツールチップ表示情報を設定します
    ''' </summary>
    Private Sub subSetBalloonTipInfo()
        ' Only the caption, text and auto-close flag of m_comboErrInfo are set here; nothing in
        ' this method shows the tip.
        With m_comboErrInfo
            .Caption = "入力チェック"
            .Text = "入力されたコードはありません。"
            .AutoClose = True
        End With
    End Sub
    ''' <summary>
    ''' フォームロード：フォームを初期化します
    ''' </summary>
    Private Sub frmFindDownload_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Text = "マニフェスト絞込み"

        ' The application title is appended, so with a title of "X" the caption becomes "マニフェスト絞込み
        ' - X".
        Me.Text = Me.Text & " - " & My.Application.Info.Title

        'コンボボックスフォーカス消失時のエラーツールチップ情報を設定します
        subSetBalloonTipInfo()

        CFormsAsp.SetCboEvent(cmbClient)
        CFormsAsp.SetCboEvent(cmbClientPlace)

        ' Each group's combos get SetCboEvent before their fill call.
        CCmbAsp.m01(cmbClient)
        

        '運搬業者コード１
        CFormsAsp.SetCboEvent(cmbCarry)
        CFormsAsp.SetCboEvent(cmbCarry2)
        CFormsAsp.SetCboEvent(cmbCarry3)
        CFormsAsp.SetCboEvent(cmbCarry4)
        CFormsAsp.SetCboEvent(cmbCarry5)

        ' All five carrier combos are filled with the same m03 call.
        CCmbAsp.m03(cmbCarry)
        CCmbAsp.m03(cmbCarry2)
        CCmbAsp.m03(cmbCarry3)
        CCmbAsp.m03(cmbCarry4)
        CCmbAsp.m03(cmbCarry5)

        '処分業者コード
        CFormsAsp.SetCboEvent(cmbDispose)
        CFormsAsp.SetCboEvent(cmbDisposePlace)
        CCmbAsp.m05(cmbDispose)

        '処理区分コード
        CFormsAsp.SetCboEvent(cmbKind)
        CFormsAsp.SetCboEvent(cmbName)
        CCmbAsp.m101EDI(cmbKind)

        '処分方法コード
        CCmbAsp.m13EDI(cmbShori)

        '前回パラメタをセットする
        ReadPara()

        ' ReadPara runs only after every combo has been wired and filled.
        Dim FormPos As New CFormPosEx
        ' When Move returns False, the window is centered instead.
        FormPos.NoSize = True

        '前回保存した位置にウィンドウを移動する
        If FormPos.Move(Me) = False Then
            'なかった場合
            '画面中央に移動
            FormPos.CenterWindow(Me)
        End If
    End Sub

    Private Sub frmFindDownload_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        ' The position is saved on every close, whether by OK or Cancel, so that Move on the next
        ' load can restore it.
        Dim FormPos As New CFormPosEx

        FormPos.Save(Me)

    End Sub

    ''' <summary>
    ''' Get and Set pass m_tagPara straight through without any validation.
    ''' </summary>
    Public Property FindData As CWebUtl.JwnetFindData
        Get
            Return m_tagPara
        End Get
        Set(value As CWebUtl.JwnetFindData)
            m_tagPara = value
        End Set
    End Property

    Private Sub cmdDo_Click(sender As Object, e As EventArgs) Handles cmdDo.Click

        ' SetPara runs before DialogResult is set, so if it throws, the form stays open.
        SetPara()

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click

        ' Cancel skips SetPara entirely.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click

        ' Button2 makes No the default, so pressing Enter does not clear the conditions.
        Dim result As DialogResult = MessageBox.Show("条件をクリアしますか？",
                                                     "確認", 
                                                     MessageBoxButtons.YesNo, 
                                                     MessageBoxIcon.Question, 
                                                     MessageBoxDefaultButton.Button2)

        '何が選択されたか調べる　いいえ（Ｎｏ）が選択されたとき
        If result = DialogResult.No Then
            Return
        End If

        ' This point is reached only when Yes is chosen.
        ClearControl()

    End Sub

    Private Sub ClearControl()
        '排出事業場
        Me.dteM_dateF.Clear()
        Me.dteM_dateT.Clear()
        Me.numM_noF.Clear()
        Me.numM_noT.Clear()

        '運搬
        Me.dteT_dateF.Clear()
        Me.dteT_dateT.Clear()
        Me.dteT2_dateF.Clear()
        Me.dteT2_dateT.Clear()
        Me.dteT3_dateF.Clear()
        Me.dteT3_dateT.Clear()
        Me.dteT4_dateF.Clear()
        Me.dteT4_dateT.Clear()
        Me.dteT5_dateF.Clear()
        Me.dteT5_dateT.Clear()

        '処分
        Me.dteS_dateF.Clear()
        Me.dteS_dateT.Clear()

        '最終処分
        Me.dteSs_dateF.Clear()
        Me.dteSs_dateT.Clear()

        'マニ券発行
        Me.dteU_dateF.Clear()
        Me.dteU_dateT.Clear()


        ' Combos that have a fixed list go back to their first item.
        Me.cmbManiKind.SelectedIndex = 0
        Me.cmbClient.SelectedIndex = 0
        ' Index -1 together with empty Text leaves these combos blank, because an editable combo
        ' can keep its typed text after the selection is cleared.
        Me.cmbClientPlace.SelectedIndex = -1
        Me.cmbClientPlace.Text = ""
        Me.edtClientPlace.Text = ""
        Me.cmbCarry.SelectedIndex = 0
        Me.cmbCarry2.SelectedIndex = 0
        Me.cmbCarry3.SelectedIndex = 0
        Me.cmbCarry4.SelectedIndex = 0
        Me.cmbCarry5.SelectedIndex = 0

        Me.cmbDispose.SelectedIndex = 0
        Me.cmbDisposePlace.SelectedIndex = -1
        Me.cmbDisposePlace.Text = ""
        Me.cmbKind.SelectedIndex = 0
        Me.cmbName.SelectedIndex = -1
        Me.cmbName.Text = ""
        Me.cmbShori.SelectedIndex = 0
        Me.cmbShobun.SelectedIndex = -1
        Me.cmbShobun.Text = ""
    End Sub
End Class
