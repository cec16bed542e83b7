' Handles search-condition input on the download search form. Changing a parent combo reloads its
' dependent list through the CCmbAsp loaders, and filling a "from" date or slip number copies it
' into an empty "to" field. Kana buttons open lookup dialogs, and the chosen code is written back
' into the matching combo. Each combo is reloaded before its item is looked up by code text,
' because the lookup searches only the items currently loaded.
Imports GrapeCity.Win.Input
Partial Public Class frmFindDownload
    Inherits System.Windows.Forms.Form

    '種類コード入力後名称にフォーカス移動
    Private Sub cmbKind_Validated(sender As Object, e As EventArgs) Handles cmbKind.Validated
        Dim cmb As GrapeCity.Win.Input.Combo = sender
        Dim ic As Integer = 0 : Dim in_name As Integer = 0
        ' TryParse leaves 0 when the text is empty or not numeric. The name code is captured here,
        ' before its list is reloaded, so the same name can be reselected afterwards.
        Integer.TryParse(cmb.Text, ic) : Integer.TryParse(cmbName.Text, in_name)
        ' Clearing the kind also clears the name combo and its display edit; ic stays 0 and the
        ' name list is loaded for kind 0.
        If String.IsNullOrEmpty(cmb.Text) Then
            cmbName.Text = "" : edtName.Text = ""
        End If
        '名称を取得
        CCmbAsp.m102EDI(cmbName, ic)
        ' Example: kind "12" with name "3" reloads the names of kind 12 and then selects the item
        ' whose text is exactly "3". If the new list has no such item, the lookup finds no match.
        cmbName.SelectedIndex = cmbName.FindStringExact(in_name.ToString)
    End Sub
    '種類・名称 コードカナ入力対応
    Private Sub cmbName_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbName.KeyDown
        ' The K key is swallowed so that it never reaches the name combo.
        If e.KeyCode = Keys.K Then
            e.SuppressKeyPress = True
        End If
    End Sub
    Private Sub cmbName_SelectedValueChanged(sender As Object, e As EventArgs) Handles cmbName.SelectedValueChanged
        ' Passes edtName, the edit box paired with the name combo, to the shared change handler.
        Cbo_Changed_(sender, Me.edtName)
    End Sub

    ''' <summary>
    ''' 処理選択によって、処分区分を制御する
    ''' </summary>
    Private Sub cmbShori_SelectedValueChanged(sender As Object, e As EventArgs) Handles cmbShori.SelectedValueChanged
        Dim cbo As Combo = sender
        ' Clears the disposal combo before reloading, so entries loaded for the previous
        ' processing choice do not remain.
        Me.cmbShobun.Clear()
        Me.cmbShobun.Text = ""
        Me.cmbShobun.Refresh()
        ' AndAlso short-circuits, so CInt runs only on a selected, numeric value. Only a positive
        ' value is passed on; no selection, non-numeric text, 0 or a negative value all load the
        ' list with -1.
        If cbo.SelectedItem IsNot Nothing AndAlso IsNumeric(cbo.SelectedItem.Value) AndAlso CInt(cbo.SelectedItem.Value) > 0 Then
            ''項目種別によって、データを取得
            CCmbAsp.m131EDI(Me.cmbShobun, CInt(cbo.SelectedItem.Value))
        Else
            CCmbAsp.m131EDI(Me.cmbShobun, -1)
        End If
    End Sub
#Region "日付のFromIFをToにコピー"
    '開始日が入った時
    Private Sub dteM_dateF_ValueChanged(sender As Object, e As EventArgs) Handles dteM_dateF.ValueChanged
        ' Copies only while the To date is empty (Number 0), so an end date the user has already
        ' entered is never overwritten.
        If dteM_dateT.Number = 0 Then
            With Me.dteM_dateF
                ' The From date must be non-empty and lie within the To control's MinDate..MaxDate
                ' range. Example: To empty and From set to a date, so To receives the same date
                ' and the search covers that single day.
                If Not .Number = 0 AndAlso dteM_dateT.MinDate <= .Value AndAlso dteM_dateT.MaxDate >= .Value Then
                    dteM_dateT.Value = .Value
                End If
            End With
        End If
    End Sub
    ''' <summary>
    ''' Each handler below repeats the same rule for its own From/To pair, so a change to the copy
    ''' rule must be made in every one of them.
    ''' </summary>
    Private Sub dteT_dateF_ValueChanged(sender As Object, e As EventArgs) Handles dteT_dateF.ValueChanged
        If dteT_dateT.Number = 0 Then
            With Me.dteT_dateF
                If Not .Number = 0 AndAlso dteT_dateT.MinDate <= .Value AndAlso dteT_dateT.MaxDate >= .Value Then
                    dteT_dateT.Value = .Value
                End If
            End With
        End If
    End Sub
    Private Sub dteT2_dateF_ValueChanged(sender As Object, e As EventArgs) Handles dteT2_dateF.ValueChanged
        If dteT2_dateT.Number = 0 Then
            With Me.dteT2_dateF
                If Not .Number = 0 AndAlso dteT2_dateT.MinDate <= .Value AndAlso dteT2_dateT.MaxDate >= .Value Then
                    dteT2_dateT.Value = .Value
                End If
            End With
        End If
    End Sub
    Private Sub dteT3_dateF_ValueChanged(sender As Object, e As EventArgs) Handles dteT3_dateF.ValueChanged
        If dteT3_dateT.Number = 0 Then
            With Me.dteT3_dateF
                If Not .Number = 0 AndAlso dteT3_dateT.MinDate <= .Value AndAlso dteT3_dateT.MaxDate >= .Value Then
                    dteT3_dateT.Value = .Value
                End If
            End With
        End If
    End Sub
    Private Sub dteT4_dateF_ValueChanged(sender As Object, e As EventArgs) Handles dteT4_dateF.ValueChanged
        If dteT4_dateT.Number = 0 Then
            With Me.dteT4_dateF
                If Not .Number = 0 AndAlso dteT4_dateT.MinDate <= .Value AndAlso dteT4_dateT.MaxDate >= .Value Then
                    dteT4_dateT.Value = .Value
                End If
            End With
        End If
    End Sub
    Private Sub dteT5_dateF_ValueChanged(sender As Object, e As EventArgs) Handles dteT5_dateF.ValueChanged
        If dteT5_dateT.Number = 0 Then
            With Me.dteT5_dateF
                If Not .Number = 0 AndAlso dteT5_dateT.MinDate <= .Value AndAlso dteT5_dateT.MaxDate >= .Value Then
                    dteT5_dateT.Value = .Value
                End If
            End With
        End If
    End Sub
    Private Sub dteS_dateF_ValueChanged(sender As Object, e As EventArgs) Handles dteS_dateF.ValueChanged
        If dteS_dateT.Number = 0 Then
            With Me.dteS_dateF
                If Not .Number = 0 AndAlso dteS_dateT.MinDate <= .Value AndAlso dteS_dateT.MaxDate >= .Value Then
                    dteS_dateT.Value = .Value
                End If
            End With
        End If
    End Sub
    Private Sub dteSs_dateF_ValueChanged(sender As Object, e As EventArgs) Handles dteSs_dateF.ValueChanged
        If dteSs_dateT.Number = 0 Then
            With Me.dteSs_dateF
                If Not .Number = 0 AndAlso dteSs_dateT.MinDate <= .Value AndAlso dteSs_dateT.MaxDate >= .Value Then
                    dteSs_dateT.Value = .Value
                End If
            End With
        End If
    End Sub
    Private Sub dteU_dateF_ValueChanged(sender As Object, e As EventArgs) Handles dteU_dateF.ValueChanged
        If dteU_dateT.Number = 0 Then
            With Me.dteU_dateF
                If Not .Number = 0 AndAlso dteU_dateT.MinDate <= .Value AndAlso dteU_dateT.MaxDate >= .Value Then
                    dteU_dateT.Value = .Value
                End If
            End With
        End If
    End Sub
#End Region
    '伝票番号
    Private Sub numM_noF_Validated(sender As Object, e As EventArgs) Handles numM_noF.Validated
        ' Unlike the date handlers, this runs on Validated (leaving the field) and tests the To
        ' field's Text rather than its Number.
        Dim numF As Number = sender
        ' Example: From 1000 with To blank sets To to 1000. A To value the user has already typed
        ' is kept.
        If String.IsNullOrEmpty(numM_noT.Text) Then
            numM_noT.Value = numF.Value
        End If
    End Sub

    '共通 コードカナ入力対応 （SelectKanaTypeNum.TYPACodeName以上）
    Private Sub KanaSelect(ByVal TypeNum As SelectKanaTypeNum, ByVal iCode As Integer, ByVal iType As Integer)
        ' The dialog opens on the requested list type with the current code as its starting point;
        ' the remaining flags are fixed for this form.
        Dim frmKana As New frmSelectKana With
            {
            .TypeNumber = TypeNum,
            .NewView = True,
            .CodeName = iCode,
            .SetUserID = My.Settings.UserID,
            .SelJ = False,
            .WebKbn = 0,
            .JwNetOn = True
            }
        Dim bOK As Boolean
        Dim iSelectCode As Integer
        Dim iSelectPlace As Integer
        ' CodeName and CodePlace are read after the dialog closes but before Dispose, so this
        ' order must be kept.
        bOK = (frmKana.ShowDialog(Me) = Windows.Forms.DialogResult.OK) : iSelectCode = frmKana.CodeName : iSelectPlace = frmKana.CodePlace : frmKana.Dispose()
        ' Cancel, or a returned code of 0 or less, leaves every combo unchanged.
        If bOK AndAlso iSelectCode > 0 Then
            Select Case TypeNum
                Case SelectKanaTypeNum.TYPACodeName  '種類,収集業者
                Case SelectKanaTypeNum.TYPAClient '搬出者【搬出場所】
                    ' FindString selects the first item whose text starts with the code text,
                    ' unlike the exact match used for kind and name.
                    CCmbAsp.m01(Me.cmbClient) : Me.cmbClient.SelectedIndex = Me.cmbClient.FindString(iSelectCode.ToString)
                Case SelectKanaTypeNum.TYPAClientPlace
                    CCmbAsp.m01(Me.cmbClient) : Me.cmbClient.SelectedIndex = Me.cmbClient.FindString(iSelectCode.ToString)
                    ' The place list is loaded for the chosen client code, so the client must be
                    ' resolved before the place index is looked up.
                    SetComboKing.m02(Me.cmbClientPlace, iSelectCode) : Me.cmbClientPlace.SelectedIndex = Me.cmbClientPlace.FindString(iSelectPlace.ToString)
                Case SelectKanaTypeNum.TYPACarry  '搬入者
                    '搬入者（1～5）にコードを発行する
                    Select Case iType
                        Case 1
                            '搬入者（1）にコードを発行する
                            CCmbAsp.m03(Me.cmbCarry) : Me.cmbCarry.SelectedIndex = Me.cmbCarry.FindString(iSelectCode.ToString)
                        Case 2
                            '搬入者（2）にコードを発行する
                            CCmbAsp.m03(Me.cmbCarry2) : Me.cmbCarry2.SelectedIndex = Me.cmbCarry2.FindString(iSelectCode.ToString)
                        Case 3
                            '搬入者（3）にコードを発行する
                            CCmbAsp.m03(Me.cmbCarry3) : Me.cmbCarry3.SelectedIndex = Me.cmbCarry3.FindString(iSelectCode.ToString)
                        Case 4
                            '搬入者（4）にコードを発行する
                            CCmbAsp.m03(Me.cmbCarry4) : Me.cmbCarry4.SelectedIndex = Me.cmbCarry4.FindString(iSelectCode.ToString)
                        Case 5
                            '搬入者（5）にコードを発行する
                            CCmbAsp.m03(Me.cmbCarry5) : Me.cmbCarry5.SelectedIndex = Me.cmbCarry5.FindString(iSelectCode.ToString)
                    End Select
                Case SelectKanaTypeNum.TYPASCarry '処理(予定)業者
                    CCmbAsp.m05(Me.cmbDispose) : Me.cmbDispose.SelectedIndex = Me.cmbDispose.FindString(iSelectCode.ToString)
                Case SelectKanaTypeNum.TYPASCarryPlace '処理(予定)事業場
                    ' As with client and place, the disposal company is reloaded and selected
                    ' first, then its place list is loaded for that company code.
                    CCmbAsp.m05(Me.cmbDispose) : Me.cmbDispose.SelectedIndex = Me.cmbDispose.FindString(iSelectCode.ToString)
                    CCmbAsp.m06(Me.cmbDisposePlace, iSelectCode) : Me.cmbDisposePlace.SelectedIndex = Me.cmbDisposePlace.FindString(iSelectPlace.ToString)
            End Select
        End If
    End Sub
    '検索条件
    Private Sub btnKanaClient_Click(sender As Object, e As EventArgs) Handles btnKanaClient.Click
        ' Empty or non-numeric text yields 0 as the starting code. The third argument is used only
        ' for TYPACarry, so 1 has no effect here.
        Dim Num As Integer : Integer.TryParse(cmbClient.Text, Num) : KanaSelect(SelectKanaTypeNum.TYPAClient, Num, 1)
    End Sub
    Private Sub btnKanaPlace_Click(sender As Object, e As EventArgs) Handles btnKanaPlace.Click
        Dim Num As Integer : Integer.TryParse(cmbClientPlace.Text, Num) : KanaSelect(SelectKanaTypeNum.TYPAClientPlace, Num, 1)
    End Sub
    Private Sub btnKanaCarry_Click(sender As Object, e As EventArgs) Handles btnKanaCarry.Click
        ' The carry buttons pass 1 through 5 to match their combo, so the result returns to the
        ' combo whose button was pressed.
        Dim Num As Integer : Integer.TryParse(cmbCarry.Text, Num) : KanaSelect(SelectKanaTypeNum.TYPACarry, Num, 1)
    End Sub
    Private Sub btnKanaCarry2_Click(sender As Object, e As EventArgs) Handles btnKanaCarry2.Click
        Dim Num As Integer : Integer.TryParse(cmbCarry2.Text, Num) : KanaSelect(SelectKanaTypeNum.TYPACarry, Num, 2)
    End Sub
    Private Sub btnKanaCarry3_Click(sender As Object, e As EventArgs) Handles btnKanaCarry3.Click
        Dim Num As Integer : Integer.TryParse(cmbCarry3.Text, Num) : KanaSelect(SelectKanaTypeNum.TYPACarry, Num, 3)
    End Sub
    Private Sub btnKanaCarry4_Click(sender As Object, e As EventArgs) Handles btnKanaCarry4.Click
        Dim Num As Integer : Integer.TryParse(cmbCarry4.Text, Num) : KanaSelect(SelectKanaTypeNum.TYPACarry, Num, 4)
    End Sub
    Private Sub btnKanaCarry5_Click(sender As Object, e As EventArgs) Handles btnKanaCarry5.Click
        Dim Num As Integer : Integer.TryParse(cmbCarry5.Text, Num) : KanaSelect(SelectKanaTypeNum.TYPACarry, Num, 5)
    End Sub
    Private Sub btnKanaDispose_Click(sender As Object, e As EventArgs) Handles btnKanaDispose.Click
        Dim Num As Integer : Integer.TryParse(cmbDispose.Text, Num) : KanaSelect(SelectKanaTypeNum.TYPASCarry, Num, 1)
    End Sub
    Private Sub btnKanaDisposePlace_Click(sender As Object, e As EventArgs) Handles btnKanaDisposePlace.Click
        Dim Num As Integer : Integer.TryParse(cmbDisposePlace.Text, Num) : KanaSelect(SelectKanaTypeNum.TYPASCarryPlace, Num, 1)
    End Sub
    Private Sub btnFindName_Click(sender As Object, e As EventArgs) Handles btnFindName.Click
        KanaKindName_(Me.cmbKind, Me.cmbName)
    End Sub
    '共通 種類名称 コードカナ入力対応
    Private Sub KanaKindName_(ByVal cmbKind As Combo, ByVal cmbName As Combo)
        ' The current kind code, or 0, seeds the item search dialog.
        Dim iKindCode As Integer : Integer.TryParse(cmbKind.Text, iKindCode)
        Dim frmFind As New frmKing_FindItem With {.KindCode = iKindCode}
        ' The kind and name codes are read from the dialog only on OK; the user may pick a
        ' different kind than the one passed in.
        Dim bOK As Boolean : Dim iNameCode As Integer = 0 : Dim iSelect As Integer = frmFind.ShowDialog(Me) : bOK = (iSelect = Windows.Forms.DialogResult.OK) : If bOK = True Then iKindCode = frmFind.KindCode : iNameCode = frmFind.NameCode
        frmFind.Dispose()
        If bOK = True Then
            '種類を取得
            CCmbAsp.m101EDI(cmbKind) : cmbKind.SelectedIndex = cmbKind.FindStringExact(iKindCode.ToString)
            CCmbAsp.m102EDI(cmbName, iKindCode) : cmbName.SelectedIndex = cmbName.FindStringExact(iNameCode.ToString)
        End If
    End Sub
End Class
