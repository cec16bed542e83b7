' Moves search criteria between the form's controls and the m_tagPara structure, and wires up the
' combo boxes' keyboard, validation and linked-text behaviour. SetPara copies every date, number
' and combo control into m_tagPara, and ReadPara writes the saved values back, so both must be
' changed together, field for field. Dates are kept as yyyyMMdd strings, where empty means unset,
' and ConvDate turns them back into Date values. Combo criteria are kept as integer codes, where 0
' means no selection. Choosing a combo item copies its description into a paired Edit box, and
' validating a parent combo reselects the earlier code in its dependent place combo.
Imports RALBETO.RALBETO_Utl1.Utl1
Imports RALBETO.RALBETO_Utl
Imports RALBETO.Cls_CommonMethod.CommonConst
Imports RALBETO.Ralbeto_Const.RalbetoConst
Imports GrapeCity.Win.Input                                                     'Upd 2020/06/01

Partial Public Class frmFindDownload
    Inherits System.Windows.Forms.Form

    'Upd 2020/06/01 -------------------------------------------------------->>>>>
    '検索条件セット
    Private Sub SetPara()

        ' Fields are filled in order, so an exception (for example a combo item that is not a
        ' ListItemBase, or a Value that CInt cannot convert) is shown in a message box. Every
        ' field after the failing one keeps the value it had before this call.
        Try

            ' bManiKind starts True and is cleared by each other criterion that has a value. It
            ' ends True only when the kind combo is the only criterion: every date picker is
            ' empty, both numbers are zero or less, every code combo is at index 0 or below, and
            ' the place name is empty.
            With m_tagPara

                ' The raw index is stored, not an item value, and ReadPara restores it by index.
                ' The kind combo's item order must therefore match between the two calls.
                .iManiKind = cmbManiKind.SelectedIndex
                .bManiKind = True

                '交付日
                If dteM_dateF.Value Is Nothing Then
                    ' An empty string marks an unset bound. ReadPara skips empty strings, so they
                    ' never reach ConvDate.
                    .sMDate_S = ""
                Else
                    ' Eight-digit yyyyMMdd text is the exact layout ConvDate cuts apart with
                    ' Substring when ReadPara parses it back.
                    .sMDate_S = dteM_dateF.Value.ToString("yyyyMMdd")
                    .bManiKind = False
                End If

                If dteM_dateT.Value Is Nothing Then
                    .sMDate_E = ""
                Else
                    .sMDate_E = dteM_dateT.Value.ToString("yyyyMMdd")
                    .bManiKind = False
                End If

                'maniNO
                .dcMNo_S = CDec(numM_noF.Value)
                ' Both number bounds are always stored, even at zero. Only a value above zero
                ' counts as a criterion, so a zero or negative bound leaves bManiKind as it is.
                .dcMNo_E = CDec(numM_noT.Value)

                'd20120910
                If .dcMNo_S > 0 OrElse _
                   .dcMNo_E > 0 Then
                    .bManiKind = False
                End If

                'd20170515 1～5対応
                '積込日１
                If dteT_dateF.Value Is Nothing Then
                    ' The five loading-date pairs, then the disposal, disposal-end and
                    ' final-disposal-end pairs, repeat one pattern. Each From/To picker maps to
                    ' its own _S/_E field independently, so either bound can be set without the
                    ' other.
                    .sT1Date_S = ""
                Else
                    .sT1Date_S = dteT_dateF.Value.ToString("yyyyMMdd")
                    .bManiKind = False
                End If

                If dteT_dateT.Value Is Nothing Then
                    .sT1Date_E = ""
                Else
                    .sT1Date_E = dteT_dateT.Value.ToString("yyyyMMdd")
                    .bManiKind = False
                End If

                '積込日２
                If dteT2_dateF.Value Is Nothing Then
                    .sT2Date_S = ""
                Else
                    .sT2Date_S = dteT2_dateF.Value.ToString("yyyyMMdd")
                    .bManiKind = False
                End If

                If dteT2_dateT.Value Is Nothing Then
                    .sT2Date_E = ""
                Else
                    .sT2Date_E = dteT2_dateT.Value.ToString("yyyyMMdd")
                    .bManiKind = False
                End If

                '積込日３
                If dteT3_dateF.Value Is Nothing Then
                    .sT3Date_S = ""
                Else
                    .sT3Date_S = dteT3_dateF.Value.ToString("yyyyMMdd")
                    .bManiKind = False
                End If

                If dteT3_dateT.Value Is Nothing Then
                    .sT3Date_E = ""
                Else
                    .sT3Date_E = dteT3_dateT.Value.ToString("yyyyMMdd")
                    .bManiKind = False
                End If

                '積込日４
                If dteT4_dateF.Value Is Nothing Then
                    .sT4Date_S = ""
                Else
                    .sT4Date_S = dteT4_dateF.Value.ToString("yyyyMMdd")
                    .bManiKind = False
                End If

                If dteT4_dateT.Value Is Nothing Then
                    .sT4Date_E = ""
                Else
                    .sT4Date_E = dteT4_dateT.Value.ToString("yyyyMMdd")
                    .bManiKind = False
                End If

                '積込日５
                If dteT5_dateF.Value Is Nothing Then
                    .sT5Date_S = ""
                Else
                    .sT5Date_S = dteT5_dateF.Value.ToString("yyyyMMdd")
                    .bManiKind = False
                End If

                If dteT5_dateT.Value Is Nothing Then
                    .sT5Date_E = ""
                Else
                    .sT5Date_E = dteT5_dateT.Value.ToString("yyyyMMdd")
                    .bManiKind = False
                End If

                '処分日
                If dteS_dateF.Value Is Nothing Then
                    .sSDate_S = ""
                Else
                    .sSDate_S = dteS_dateF.Value.ToString("yyyyMMdd")
                    .bManiKind = False
                End If

                If dteS_dateT.Value Is Nothing Then
                    .sSDate_E = ""
                Else
                    .sSDate_E = dteS_dateT.Value.ToString("yyyyMMdd")
                    .bManiKind = False
                End If

                '処分終了
                If dteSs_dateF.Value Is Nothing Then
                    .sSSDate_S = ""
                Else
                    .sSSDate_S = dteSs_dateF.Value.ToString("yyyyMMdd")
                    .bManiKind = False
                End If

                If dteSs_dateT.Value Is Nothing Then
                    .sSSDate_E = ""
                Else
                    .sSSDate_E = dteSs_dateT.Value.ToString("yyyyMMdd")
                    .bManiKind = False
                End If

                'd20170331 追加
                '（廃）Ｕ票最終処分終了年月日
                If dteU_dateF.Value Is Nothing Then
                    .sLastDay_S = ""
                Else
                    .sLastDay_S = dteU_dateF.Value.ToString("yyyyMMdd")
                    .bManiKind = False
                End If

                If dteU_dateT.Value Is Nothing Then
                    .sLastDay_E = ""
                Else
                    .sLastDay_E = dteU_dateT.Value.ToString("yyyyMMdd")
                    .bManiKind = False
                End If

                '荷主
                If cmbClient.SelectedIndex <= 0 Then .iHCode = 0 Else .iHCode = CInt(CType(cmbClient.SelectedItem, ListItemBase).Value) : .bManiKind = False

                '荷主事業所
                If cmbClientPlace.SelectedIndex <= 0 Then .iHJCode = 0 Else .iHJCode = CInt(CType(cmbClientPlace.SelectedItem, ListItemBase).Value) : .bManiKind = False

                '荷主事業所名
                .sHJName = edtClientPlace.Text
                ' The free-text place name is stored as typed, and any non-empty text, even
                ' spaces, counts as a criterion.
                If .sHJName.Length > 0 Then .bManiKind = False

                '運搬業者1～5
                '積込者CD
                If cmbCarry.SelectedIndex <= 0 Then .iT1Code = 0 Else .iT1Code = CInt(CType(cmbCarry.SelectedItem, ListItemBase).Value) : .bManiKind = False
                ' In a single-line If, every statement after Else, including the one after the
                ' colon, belongs to the Else branch. So bManiKind is cleared only when a real item
                ' (index 1 or above) is chosen, and both index 0 and -1 give code 0.
                If cmbCarry2.SelectedIndex <= 0 Then .iT2Code = 0 Else .iT2Code = CInt(CType(cmbCarry2.SelectedItem, ListItemBase).Value) : .bManiKind = False
                If cmbCarry3.SelectedIndex <= 0 Then .iT3Code = 0 Else .iT3Code = CInt(CType(cmbCarry3.SelectedItem, ListItemBase).Value) : .bManiKind = False
                If cmbCarry4.SelectedIndex <= 0 Then .iT4Code = 0 Else .iT4Code = CInt(CType(cmbCarry4.SelectedItem, ListItemBase).Value) : .bManiKind = False
                If cmbCarry5.SelectedIndex <= 0 Then .iT5Code = 0 Else .iT5Code = CInt(CType(cmbCarry5.SelectedItem, ListItemBase).Value) : .bManiKind = False

                '処分業者
                If cmbDispose.SelectedIndex <= 0 Then .iSCode = 0 Else .iSCode = CInt(CType(cmbDispose.SelectedItem, ListItemBase).Value) : .bManiKind = False

                '処分場所
                If cmbDisposePlace.SelectedIndex <= 0 Then .iSJCode = 0 Else .iSJCode = CInt(CType(cmbDisposePlace.SelectedItem, ListItemBase).Value) : .bManiKind = False

                '品種
                If cmbKind.SelectedIndex <= 0 Then .iKind = 0 Else .iKind = CInt(CType(cmbKind.SelectedItem, ListItemBase).Value) : .bManiKind = False

                '品名
                If Me.cmbName.SelectedIndex <= 0 Then .iName = 0 Else .iName = CInt(CType(cmbName.SelectedItem, ListItemBase).Value) : .bManiKind = False

                '手法
                'd20170403 1～5統一
                If cmbShori.SelectedIndex <= 0 Then .iCoCode = 0 Else .iCoCode = CInt(CType(cmbShori.SelectedItem, ListItemBase).Value) : .bManiKind = False

                '最終処分の方法
                If cmbShobun.SelectedIndex <= 0 Then .iShCode = 0 Else .iShCode = CInt(CType(cmbShobun.SelectedItem, ListItemBase).Value) : .bManiKind = False
            End With 'm_tagPara

        Catch ex As Exception

            MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    '検索条件読み込み
    Private Sub ReadPara()

        ' Controls are restored in the order SetPara wrote them. An exception, such as ConvDate
        ' failing on malformed text, is shown in a message box and leaves every later control
        ' unchanged.
        Try

            cmbManiKind.SelectedIndex = m_tagPara.iManiKind

            '交付日
            If m_tagPara.sMDate_S <> "" Then dteM_dateF.Value = ConvDate(m_tagPara.sMDate_S)
            ' A date control is written only when a value was saved. A picker whose saved value is
            ' empty keeps whatever it already shows rather than being cleared.
            If m_tagPara.sMDate_E <> "" Then dteM_dateT.Value = ConvDate(m_tagPara.sMDate_E)

            'ManiNO
            numM_noF.Value = m_tagPara.dcMNo_S
            ' The number bounds are written unconditionally, so a saved zero resets the field to
            ' zero.
            numM_noT.Value = m_tagPara.dcMNo_E

            'd20170515 1～5対応
            '積込日１
            If m_tagPara.sT1Date_S <> "" Then dteT_dateF.Value = ConvDate(m_tagPara.sT1Date_S)
            If m_tagPara.sT1Date_E <> "" Then dteT_dateT.Value = ConvDate(m_tagPara.sT1Date_E)

            '積込日２
            If m_tagPara.sT2Date_S <> "" Then dteT2_dateF.Value = ConvDate(m_tagPara.sT2Date_S)
            If m_tagPara.sT2Date_E <> "" Then dteT2_dateT.Value = ConvDate(m_tagPara.sT2Date_E)

            '積込日３
            If m_tagPara.sT3Date_S <> "" Then dteT3_dateF.Value = ConvDate(m_tagPara.sT3Date_S)
            If m_tagPara.sT3Date_E <> "" Then dteT3_dateT.Value = ConvDate(m_tagPara.sT3Date_E)

            '積込日４
            If m_tagPara.sT4Date_S <> "" Then dteT4_dateF.Value = ConvDate(m_tagPara.sT4Date_S)
            If m_tagPara.sT4Date_E <> "" Then dteT4_dateT.Value = ConvDate(m_tagPara.sT4Date_E)

            '積込日５
            If m_tagPara.sT5Date_S <> "" Then dteT5_dateF.Value = ConvDate(m_tagPara.sT5Date_S)
            If m_tagPara.sT5Date_E <> "" Then dteT5_dateT.Value = ConvDate(m_tagPara.sT5Date_E)

            '処分日
            If m_tagPara.sSDate_S <> "" Then dteS_dateF.Value = ConvDate(m_tagPara.sSDate_S)
            If m_tagPara.sSDate_E <> "" Then dteS_dateT.Value = ConvDate(m_tagPara.sSDate_E)

            '処分終了
            If m_tagPara.sSSDate_S <> "" Then dteSs_dateF.Value = ConvDate(m_tagPara.sSSDate_S)
            If m_tagPara.sSSDate_E <> "" Then dteSs_dateT.Value = ConvDate(m_tagPara.sSSDate_E)

            'd20170331 追加
            '（廃）Ｕ票最終処分終了年月日
            If m_tagPara.sLastDay_S <> "" Then dteU_dateF.Value = ConvDate(m_tagPara.sLastDay_S)
            If m_tagPara.sLastDay_E <> "" Then dteU_dateT.Value = ConvDate(m_tagPara.sLastDay_E)

            '荷主
            If m_tagPara.iHCode <> 0 Then
                ' The saved code is matched against each item's Value member. If no item matches,
                ' FindStringExact returns -1 and the combo ends with no selection. Changing
                ' SelectedIndex raises SelectedValueChanged, which fills edtClient through
                ' Cbo_Changed_.
                cmbClient.SelectedIndex = cmbClient.FindStringExact(m_tagPara.iHCode.ToString, -1, TargetMember.Value)
                ' The client code is passed here after the client is selected and before the place
                ' lookup below. That lookup searches whatever items cmbClientPlace holds after
                ' this call, so the steps must stay in this order.
                SetComboKing.m02(cmbClientPlace, m_tagPara.iHCode)
            End If

            '荷主事業所
            If m_tagPara.iHJCode <> 0 Then cmbClientPlace.SelectedIndex = cmbClientPlace.FindStringExact(m_tagPara.iHJCode.ToString, -1, TargetMember.Value)

            '荷主事業所名
            edtClientPlace.Text = m_tagPara.sHJName

            '運搬業者1～5
            '積込者CD
            If m_tagPara.iT1Code <> 0 Then cmbCarry.SelectedIndex = cmbCarry.FindStringExact(m_tagPara.iT1Code.ToString, -1, TargetMember.Value)
            ' Each carrier slot is restored independently from its own saved code. A zero code
            ' leaves that combo untouched.
            If m_tagPara.iT2Code <> 0 Then cmbCarry2.SelectedIndex = cmbCarry2.FindStringExact(m_tagPara.iT2Code.ToString, -1, TargetMember.Value)
            If m_tagPara.iT3Code <> 0 Then cmbCarry3.SelectedIndex = cmbCarry3.FindStringExact(m_tagPara.iT3Code.ToString, -1, TargetMember.Value)
            If m_tagPara.iT4Code <> 0 Then cmbCarry4.SelectedIndex = cmbCarry4.FindStringExact(m_tagPara.iT4Code.ToString, -1, TargetMember.Value)
            If m_tagPara.iT5Code <> 0 Then cmbCarry5.SelectedIndex = cmbCarry5.FindStringExact(m_tagPara.iT5Code.ToString, -1, TargetMember.Value)
            'd20170403 1～5統一
            '処分業者
            If m_tagPara.iSCode <> 0 Then
                cmbDispose.SelectedIndex = cmbDispose.FindStringExact(m_tagPara.iSCode.ToString, -1, TargetMember.Value)
                ' The same ordering rule as for the client applies. The disposer code goes to this
                ' call before cmbDisposePlace is searched for the saved place code.
                CCmbAsp.m06(cmbDisposePlace, m_tagPara.iSCode)
            End If

            '処分場所
            If m_tagPara.iSJCode <> 0 Then cmbDisposePlace.SelectedIndex = cmbDisposePlace.FindStringExact(m_tagPara.iSJCode.ToString, -1, TargetMember.Value)

            '品種
            If m_tagPara.iKind <> 0 Then
                cmbKind.SelectedIndex = cmbKind.FindStringExact(m_tagPara.iKind.ToString, -1, TargetMember.Value)
                ' The kind code is passed here before cmbName is searched for the saved name code.
                CCmbAsp.m102EDI(cmbName, m_tagPara.iKind)
            End If

            '品名
            If m_tagPara.iName <> 0 Then cmbName.SelectedIndex = cmbName.FindStringExact(m_tagPara.iName.ToString, -1, TargetMember.Value)

            '手法
            'd20170403 1～5統一
            If m_tagPara.iCoCode <> 0 Then
                cmbShori.SelectedIndex = cmbShori.FindStringExact(m_tagPara.iCoCode.ToString, -1, TargetMember.Value)
                ' The method code is passed here before cmbShobun is searched for the saved
                ' final-method code.
                CCmbAsp.m131EDI(cmbShobun, m_tagPara.iCoCode)
            End If

            '最終処分の方法
            If m_tagPara.iShCode <> 0 Then cmbShobun.SelectedIndex = cmbShobun.FindStringExact(m_tagPara.iShCode.ToString, -1, TargetMember.Value)

        Catch ex As Exception

            MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds a Date from eight-digit yyyyMMdd text by inserting slashes to form yyyy/MM/dd,
    ''' which CDate then parses. Text shorter than eight characters makes Substring throw, and
    ''' non-date text makes CDate throw. Both errors reach ReadPara's Catch.
    ''' </summary>
    Private Function ConvDate(ByVal sDate As String) As Date

        Return CDate(sDate.Substring(0, 4) & "/" & sDate.Substring(4, 2) & "/" & sDate.Substring(6, 2))

    End Function

    ''' <summary>
    ''' Opens the list when Down is pressed on a closed combo. Suppressing the key stops the same
    ''' press from also moving the selection to the next item. If the list is already open, Down
    ''' passes through unchanged.
    ''' </summary>
    Private Sub combo_KeyDown(sender As Object, e As KeyEventArgs)

        Dim w_oCbo As Combo = DirectCast(sender, Combo)

        If e.KeyCode = Keys.Down AndAlso w_oCbo.DroppedDown = False Then
            w_oCbo.DroppedDown = True
            e.SuppressKeyPress = True
        End If

    End Sub

    'コンボＡＣＬ
    Private Sub combo_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs)

        ' Keeps focus in a combo until its text matches an item. When nothing is selected, the
        ' typed text is searched directly. When an item is selected, its Value is searched again
        ' through TargetMember.Value, and the index found is applied.
        Dim w_oCbo As Combo = DirectCast(sender, Combo)
        Dim w_sValue As String
        Dim w_nWkIndex As Integer

        '空白時処理
        If String.IsNullOrEmpty(w_oCbo.Text) = True Then
            ' Empty text selects index 0, which SetPara treats as no selection, or -1 when the
            ' list has no items. Validation then passes without any search.
            w_oCbo.SelectedIndex = IIf((w_oCbo.Items.Count > 0), 0, -1)
            Exit Sub
        End If

        '一致チェック
        If w_oCbo.SelectedItem Is Nothing Then
            w_nWkIndex = w_oCbo.FindStringExact(w_oCbo.Text)
        Else
            w_sValue = CType(w_oCbo.SelectedItem, ListItemBase).Value.ToString
            w_nWkIndex = w_oCbo.FindStringExact(w_sValue, , TargetMember.Value)
        End If

        ' When nothing matches, validation is cancelled so focus cannot leave the combo, and a tip
        ' built from m_comboErrInfo appears beside it.
        If w_nWkIndex = -1 Then
            'NG-- 該当データなし
            'NGの場合 cancel=True
            e.Cancel = True
            TipMsg.Show(w_oCbo, m_comboErrInfo)
            Exit Sub
        End If
        ' The found index is re-applied so that the selection agrees with what was just validated.
        w_oCbo.SelectedIndex = w_nWkIndex

    End Sub

    ''' <summary>
    ''' DropDownが消えない不具合の回避
    ''' </summary>
    Private Sub Cbo_Leave(sender As Object, e As System.EventArgs)
        Dim w_oCbo As Combo = DirectCast(sender, Combo)

        If w_oCbo.DroppedDown = True Then
            w_oCbo.DroppedDown = False
        End If
    End Sub

    '************************************************************************************
    '*　機能：コンボボックスのテキストに連動する用のイベント
    '*  引数：コントロール : オブジェクト　(I) :KEYと連動する親コンボ又は自身のコントロール
    '*      　連動項目 　  : オブジェクト　(O) :連動するコントロール
    '*
    '************************************************************************************
    Private Sub Cbo_Changed_(sender As Object, ByRef pTxt As Edit)
        ' On Error Resume Next skips any failing statement. A cast or property error therefore
        ' leaves pTxt's text as it was instead of raising.
        On Error Resume Next
        Dim w_oCbo As Combo = DirectCast(sender, Combo)

        If w_oCbo.SelectedIndex = -1 Then
            pTxt.Text = ""
        Else
            ' IIf evaluates both branches, so the selected item's Description is read even when
            ' the combo text is empty and then discarded in favour of an empty string. Non-empty
            ' text shows the item's Description, not the combo's own text.
            pTxt.Text = IIf(String.IsNullOrEmpty(w_oCbo.Text), "", CType(w_oCbo.SelectedItem, ListItemBase).Description).ToString
        End If

        On Error GoTo 0
    End Sub

    ''' <summary>
    ''' Attaches the shared Leave, KeyDown and Validating handlers to one combo. AddHandler does not
    ''' check for an existing subscription, so calling this twice for the same combo runs each
    ''' handler twice per event.
    ''' </summary>
    Private Sub SetCboEvent_(ByRef pCbo As Combo)
        Dim w_con As Control = DirectCast(pCbo, Control)

        AddHandler w_con.Leave, AddressOf Cbo_Leave
        AddHandler w_con.KeyDown, AddressOf combo_KeyDown
        AddHandler w_con.Validating, AddressOf combo_Validating

    End Sub

    ''' <summary>
    ''' Edit EnabledChanged時に枠線の色を切り替える
    ''' </summary>
    Private Sub Edit_EnabledChanged(sender As Object, e As System.EventArgs) Handles edtClientPlace.EnabledChanged

        ' Handles only edtClientPlace. Its Enabled state is set by
        ' cmbClientPlace_SelectedValueChanged, so the border tracks whether a place is chosen.
        Dim w_oTxt As Edit = DirectCast(sender, Edit)

        Select Case w_oTxt.Enabled
            Case True
                w_oTxt.SingleBorderColor = Color.SteelBlue
            Case False
                w_oTxt.SingleBorderColor = Color.DarkGray
        End Select
    End Sub

    '*荷主カナCboKeyDown
    Private Sub cmbClient_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbClient.KeyDown
        ' K clicks btnKanaClient, and suppressing the key stops 'K' from also being typed into the
        ' combo. The KeyDown handlers below follow the same pattern, each with its own button.
        If e.KeyCode = Keys.K Then btnKanaClient.PerformClick() : e.SuppressKeyPress = True
    End Sub

    '*荷主Cbo選択
    Private Sub cmbClient_SelectedValueChanged(sender As Object, e As System.EventArgs) Handles cmbClient.SelectedValueChanged
        Cbo_Changed_(sender, edtClient)
    End Sub

    '*荷主AfterCHange
    Private Sub cmbClient_Validated(sender As Object, e As System.EventArgs) Handles cmbClient.Validated

        Dim w_oCbo As Combo = DirectCast(sender, Combo)
        Dim w_iHCode_S As Integer = 0
        Dim w_iHJCode As Integer = 0

        ' The combo texts are parsed as codes, and empty or non-numeric text leaves 0. The place
        ' code is read before the call below, so the earlier place can be reselected afterwards.
        ' If that place is not in the list, FindStringExact gives -1 and no selection.
        Integer.TryParse(w_oCbo.Text, w_iHCode_S)
        Integer.TryParse(cmbClientPlace.Text, w_iHJCode)
        ' Emptying the client also blanks the place combo text and the place-name box.
        If String.IsNullOrEmpty(w_oCbo.Text) = True Then
            cmbClientPlace.Text = ""
            edtClientPlace.Text = ""
        End If
        SetComboKing.m02(cmbClientPlace, w_iHCode_S)
        cmbClientPlace.SelectedIndex = cmbClientPlace.FindStringExact(w_iHJCode.ToString, , TargetMember.Value)
    End Sub

    '*荷主事業所KeyDown
    Private Sub cmbClientPlace_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbClientPlace.KeyDown
        If e.KeyCode = Keys.K Then btnKanaPlace.PerformClick() : e.SuppressKeyPress = True
    End Sub

    '*荷主事業所SelectedChange
    Private Sub cmbClientPlace_SelectedValueChanged(sender As Object, e As System.EventArgs) Handles cmbClientPlace.SelectedValueChanged

        ' The place-name box is editable only when a client is chosen but no place is. Choosing a
        ' place disables it, which also greys its border through Edit_EnabledChanged.
        Cbo_Changed_(sender, edtClientPlace)
        '事業所が選択されていれば編集を不可にする
        edtClientPlace.Enabled = (cmbClientPlace.SelectedIndex <= 0 AndAlso cmbClient.SelectedIndex > 0)

    End Sub

    '*運搬業者Cbo KeyDown (1)
    Private Sub cmbCarry_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbCarry.KeyDown
        If e.KeyCode = Keys.K Then btnKanaCarry.PerformClick() : e.SuppressKeyPress = True
    End Sub

    '*運搬業者 (1)選択
    Private Sub cmbCarry_SelectedValueChanged(sender As Object, e As System.EventArgs) Handles cmbCarry.SelectedValueChanged
        ' Each carrier combo writes its selected description into its own Edit box, from edtCarry
        ' through edtCarry5.
        Cbo_Changed_(sender, edtCarry)
    End Sub

    '*運搬業者Cbo KeyDown (2)
    Private Sub cmbCarry2_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbCarry2.KeyDown
        If e.KeyCode = Keys.K Then btnKanaCarry2.PerformClick() : e.SuppressKeyPress = True
    End Sub

    '*運搬業者 (2)選択
    Private Sub cmbCarry2_SelectedValueChanged(sender As Object, e As System.EventArgs) Handles cmbCarry2.SelectedValueChanged
        Cbo_Changed_(sender, edtCarry2)
    End Sub

    '*運搬業者Cbo KeyDown (3)
    Private Sub cmbCarry3_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbCarry3.KeyDown
        If e.KeyCode = Keys.K Then btnKanaCarry3.PerformClick() : e.SuppressKeyPress = True
    End Sub

    '*運搬業者 (3)選択
    Private Sub cmbCarry3_SelectedValueChanged(sender As Object, e As System.EventArgs) Handles cmbCarry3.SelectedValueChanged
        Cbo_Changed_(sender, edtCarry3)
    End Sub

    '*運搬業者Cbo KeyDown (4)
    Private Sub cmbCarry4_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbCarry4.KeyDown
        If e.KeyCode = Keys.K Then btnKanaCarry4.PerformClick() : e.SuppressKeyPress = True
    End Sub

    '*運搬業者 (4)選択
    Private Sub cmbCarry4_SelectedValueChanged(sender As Object, e As System.EventArgs) Handles cmbCarry4.SelectedValueChanged
        Cbo_Changed_(sender, edtCarry4)
    End Sub
    '*運搬業者Cbo KeyDown (5)
    Private Sub cmbCarry5_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbCarry5.KeyDown
        If e.KeyCode = Keys.K Then btnKanaCarry5.PerformClick() : e.SuppressKeyPress = True
    End Sub

    '*運搬業者 (5)選択
    Private Sub cmbCarry5_SelectedValueChanged(sender As Object, e As System.EventArgs) Handles cmbCarry5.SelectedValueChanged
        Cbo_Changed_(sender, edtCarry5)
    End Sub

    '*処分業者KeyDown
    Private Sub cmbDispose_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbDispose.KeyDown
        If e.KeyCode = Keys.K Then btnKanaDispose.PerformClick() : e.SuppressKeyPress = True
    End Sub

    '*処分業者Cbo選択
    Private Sub cmbDispose_SelectedValueChanged(sender As Object, e As System.EventArgs) Handles cmbDispose.SelectedValueChanged
        Cbo_Changed_(sender, edtDispose)
    End Sub

    '*処分業者AfterCHange
    Private Sub cmbDispose_Validated(sender As Object, e As System.EventArgs) Handles cmbDispose.Validated

        Dim w_oCbo As Combo = DirectCast(sender, Combo)
        Dim w_iSCode As Integer = 0
        Dim w_iSJCode As Integer = 0

        ' Follows the same steps as cmbClient_Validated for the disposer and its place combo. The
        ' place code is read before CCmbAsp.m06 runs, and it is looked up again in cmbDisposePlace
        ' afterwards.
        Integer.TryParse(w_oCbo.Text, w_iSCode)
        Integer.TryParse(cmbDisposePlace.Text, w_iSJCode)
        ' Emptying the disposer also blanks the place combo text and edtDisposePlace.
        If String.IsNullOrEmpty(w_oCbo.Text) = True Then
            cmbDisposePlace.Text = ""
            edtDisposePlace.Text = ""
        End If
        CCmbAsp.m06(cmbDisposePlace, w_iSCode)
        cmbDisposePlace.SelectedIndex = cmbDisposePlace.FindStringExact(w_iSJCode.ToString, , TargetMember.Value)

    End Sub

    '*処分場所KeyDown
    Private Sub cmbDisposePlace_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbDisposePlace.KeyDown
        If e.KeyCode = Keys.K Then btnKanaDisposePlace.PerformClick() : e.SuppressKeyPress = True
    End Sub

    '*処分場所SelectedChange
    Private Sub cmbDisposePlace_SelectedValueChanged(sender As Object, e As System.EventArgs) Handles cmbDisposePlace.SelectedValueChanged
        Cbo_Changed_(sender, edtDisposePlace)
    End Sub

    '*品種KeyDown
    Private Sub cmbKind_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbKind.KeyDown
        ' K is swallowed here without clicking any button, so on this combo it is neither typed
        ' nor acted on.
        If e.KeyCode = Keys.K Then e.SuppressKeyPress = True
    End Sub

    '*品種SelectedChange
    Private Sub cmbKind_SelectedValueChanged(sender As Object, e As System.EventArgs) Handles cmbKind.SelectedValueChanged
        ' The kind's description goes to edtKind. Restoring the name list for a kind happens only
        ' in ReadPara, not on this event.
        Cbo_Changed_(sender, edtKind)
    End Sub

    'Upd 2020/06/01 <<<<<-----------------------------------------------------------

End Class
