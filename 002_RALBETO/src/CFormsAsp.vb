Imports GrapeCity.Win.Input

''' <summary>
''' 画面共通のコントロール操作
''' </summary>
Public Class CFormsAsp

    ' 該当コードなしの吹き出し（全画面で共用）
    Private Shared m_oTip As BalloonTip = Nothing
    ''' <summary>
    ''' Both fields are created together on the first failed validation in ShowTip_ and then reused
    ''' for every combo on every form, so there is one balloon and one message for the whole
    ''' program.
    ''' </summary>
    Private Shared m_oTipInfo As BalloonTipInfo = Nothing

    ''' <summary>
    ''' コンボボックスに共通イベント（Leave / KeyDown / Validating）を設定する
    ''' </summary>
    ''' <remarks>Each call adds the handlers again, so call it once per combo.</remarks>
    Public Shared Sub SetCboEvent(ByVal pCbo As Combo)
        Dim w_con As Control = DirectCast(pCbo, Control)

        AddHandler w_con.Leave, AddressOf Cbo_Leave
        AddHandler w_con.KeyDown, AddressOf Cbo_KeyDown
        AddHandler w_con.Validating, AddressOf Cbo_Validating
    End Sub

    ''' <summary>
    ''' Down で閉じているリストを開く
    ''' </summary>
    Private Shared Sub Cbo_KeyDown(sender As Object, e As KeyEventArgs)
        Dim w_oCbo As Combo = DirectCast(sender, Combo)

        ' This only acts while the list is closed. SuppressKeyPress keeps the same press from
        ' reaching the control, so Down just opens the list.
        If e.KeyCode = Keys.Down AndAlso w_oCbo.DroppedDown = False Then
            w_oCbo.DroppedDown = True
            e.SuppressKeyPress = True
        End If
    End Sub

    ''' <summary>
    ''' 入力されたコードの一致チェック。空白は先頭（空白項目）にし、該当なしはフォーカスを留める
    ''' </summary>
    Private Shared Sub Cbo_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs)
        Dim w_oCbo As Combo = DirectCast(sender, Combo)
        Dim w_nWkIndex As Integer

        '空白時処理
        If String.IsNullOrEmpty(w_oCbo.Text) Then
            ' Empty text selects index 0, the blank item that the list loaders put first. An empty
            ' list gets -1 instead, so the assignment cannot go out of range.
            w_oCbo.SelectedIndex = If(w_oCbo.Items.Count > 0, 0, -1)
            Exit Sub
        End If

        '一致チェック
        If w_oCbo.SelectedItem Is Nothing Then
            ' With nothing selected, the typed text is matched exactly against the item texts. For
            ' example, typing "12" finds the item whose text is "12".
            w_nWkIndex = w_oCbo.FindStringExact(w_oCbo.Text)
        Else
            ' With an item selected, its Value is searched for among the items' Value members from
            ' the start of the list. This resolves the index of the item carrying that code.
            w_nWkIndex = w_oCbo.FindStringExact(CType(w_oCbo.SelectedItem, ListItemBase).Value.ToString, -1, TargetMember.Value)
        End If

        ' No match sets e.Cancel, which keeps focus in the combo and leaves SelectedIndex
        ' unchanged while the balloon explains why.
        If w_nWkIndex = -1 Then
            'NG-- 該当データなし
            e.Cancel = True
            ShowTip_(w_oCbo)
            Exit Sub
        End If
        w_oCbo.SelectedIndex = w_nWkIndex
    End Sub

    ''' <summary>
    ''' DropDownが消えない不具合の回避
    ''' </summary>
    Private Shared Sub Cbo_Leave(sender As Object, e As System.EventArgs)
        Dim w_oCbo As Combo = DirectCast(sender, Combo)

        If w_oCbo.DroppedDown Then
            w_oCbo.DroppedDown = False
        End If
    End Sub

    Private Shared Sub ShowTip_(ByVal pCbo As Combo)
        If m_oTip Is Nothing Then
            m_oTip = New BalloonTip()
            m_oTipInfo = New BalloonTipInfo
            With m_oTipInfo
                .Caption = "入力チェック"
                .Text = "入力されたコードはありません。"
                .AutoClose = True
            End With
        End If
        m_oTip.Show(pCbo, m_oTipInfo)
    End Sub

End Class
