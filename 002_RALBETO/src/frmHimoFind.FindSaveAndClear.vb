' Saves and resets the search conditions of this search form. SetFindSave_ copies each condition
' the user has filled in into an XmlFileSanpaiWeb object and writes it out as an XML file.
' DoClear_ resets the controls of the grpSearch box. The other two helpers keep a code combo in
' step with its companion edit box and with the frmSelectKana picker. In every code combo, both
' index 0 and -1 count as "not chosen".
Partial Public Class frmHimoFind
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only conditions that are set are copied: a date or number control whose Value is Nothing, or
    ''' a combo at index 0 or -1, leaves that property of the object untouched.
    ''' </summary>
    Private Sub SetFindSave_()
        Dim ofs As New XmlFileSanpaiWeb     'XMLﾌｧｲﾙ

        If Not dteMdateSta.Value Is Nothing Then
            ofs.MdateSta = CType(dteMdateSta.Value, Date)
        End If
        If Not dteMdateEnd.Value Is Nothing Then
            ofs.MdateEnd = CType(dteMdateEnd.Value, Date)
        End If

        If Not numMnoSta.Value Is Nothing Then
            ofs.MnoSta = CDec(numMnoSta.Value)
        End If
        If Not numMnoEnd.Value Is Nothing Then
            ofs.MnoEnd = CDec(numMnoEnd.Value)
        End If

        '受注№
        If edtOrdSta.Text.Length > 0 Then
            ofs.OrdnoSta = edtOrdSta.Text
        End If
        If edtOrdEnd.Text.Length > 0 Then
            ofs.OrdnoEnd = edtOrdEnd.Text
        End If

        If Not dteTdateSta.Value Is Nothing Then
            ofs.TdateSta = CType(dteTdateSta.Value, Date)
        End If
        If Not dteTdateEnd.Value Is Nothing Then
            ofs.TdateEnd = CType(dteTdateEnd.Value, Date)
        End If

        If Not dteSdateSta.Value Is Nothing Then
            ofs.SdateSta = CType(dteSdateSta.Value, Date)
        End If
        If Not dteSdateEnd.Value Is Nothing Then
            ofs.SdateEnd = CType(dteSdateEnd.Value, Date)
        End If

        If Not dteSSdateSta.Value Is Nothing Then
            ofs.SSdateSta = CType(dteSSdateSta.Value, Date)
        End If
        If Not dteSSdateEnd.Value Is Nothing Then
            ofs.SSdateEnd = CType(dteSSdateEnd.Value, Date)
        End If

        If Not dteUdateSta.Value Is Nothing Then
            ofs.UdateSta = CType(dteUdateSta.Value, Date)
        End If
        If Not dteUdateEnd.Value Is Nothing Then
            ofs.UdateEnd = CType(dteUdateEnd.Value, Date)
        End If

        If Not numKeySta.Value Is Nothing Then
            ofs.KeyNumSta = CInt(numKeySta.Value)
        End If
        If Not numKeyEnd.Value Is Nothing Then
            ofs.KeyNumEnd = CInt(numKeyEnd.Value)
        End If

        If cmbCocode.SelectedIndex > 0 Then
            ofs.CoCode = CInt(cmbCocode.SelectedItem.Value)
        End If
        If cmbShcode.SelectedIndex > 0 Then
            ofs.ShCode = CInt(cmbShcode.SelectedItem.Value)
        End If
        If cmbHcode.SelectedIndex > 0 Then
            ofs.Hcode = CInt(cmbHcode.SelectedItem.Value)
        End If
        If cmbJcode.SelectedIndex > 0 Then
            ofs.Jcode = CInt(cmbJcode.SelectedItem.Value)
        End If
        If cmbTcode.SelectedIndex > 0 Then
            ofs.Tcode = CInt(cmbTcode.SelectedItem.Value)
        End If
        If cmbScode.SelectedIndex > 0 Then
            ofs.Scode = CInt(cmbScode.SelectedItem.Value)
        End If
        If cmbSScode.SelectedIndex > 0 Then
            ofs.SScode = CInt(cmbSScode.SelectedItem.Value)
        End If
        If cmbKcode.SelectedIndex > 0 Then
            ofs.KindCode = CInt(cmbKcode.SelectedItem.Value)
            ' The name code is read only when a kind is chosen, and here index 0 is accepted (>
            ' -1), unlike the other combos.
            If cmbNcode.SelectedIndex > -1 Then
                ofs.NameCode = CInt(cmbNcode.SelectedItem.Value)
            End If
        End If

        If Not numQuant.Value Is Nothing Then
            ofs.QuantValue = CType(numQuant.Value, Decimal)
            ' The comparison operator is stored only together with a quantity, so an operator
            ' chosen without a quantity is dropped.
            If cmbComp.SelectedIndex > 0 Then
                ofs.QuantComp = CInt(cmbComp.SelectedItem.Value)
            End If
        End If

        If cmbUncode.SelectedIndex > 0 Then
            ofs.UnCode = CInt(cmbUncode.SelectedItem.Value)
        End If

        ' Unlike the other conditions, Trance is always written: it is False whenever rbnTransOn
        ' is unchecked.
        ofs.Trance = rbnTransOn.Checked

        If cmbHimoChk.SelectedIndex > 0 Then
            ofs.HimoChk = CInt(cmbHimoChk.SelectedItem.Value)
        End If

        'XMLﾌｧｲﾙの書込み
        ofs.WriteXmlFile()
    End Sub

    ''' <summary>
    ''' Walks only the direct children of grpSearch, so controls nested inside another container in
    ''' the box are not reset.
    ''' </summary>
    Private Sub DoClear_()
        Dim oCnt As System.Windows.Forms.Control

        'グループボックス内初期化
        For Each oCnt In grpSearch.Controls
            Select Case True
                Case TypeOf oCnt Is GrapeCity.Win.Input.Date
                    ' dteMdate keeps its date. Every other date control is set to a single space.
                    If oCnt.Name.ToLower <> "dtemdate" Then
                        DirectCast(oCnt, GrapeCity.Win.Input.Date).Text = " "
                    End If
                Case TypeOf oCnt Is GrapeCity.Win.Input.Number
                    ' Numbers are reset to 0 rather than to Nothing, so after a clear SetFindSave_
                    ' sees a value of 0 in them.
                    DirectCast(oCnt, GrapeCity.Win.Input.Number).Value = 0
                Case TypeOf oCnt Is GrapeCity.Win.Input.Combo
                    DirectCast(oCnt, GrapeCity.Win.Input.Combo).Text = "" : DirectCast(oCnt, GrapeCity.Win.Input.Combo).SelectedIndex = -1
                Case TypeOf oCnt Is GrapeCity.Win.Input.Edit
                    ' edtCount keeps its text while the other edit boxes are emptied.
                    If oCnt.Name.ToLower <> "edtcount" Then
                        DirectCast(oCnt, GrapeCity.Win.Input.Edit).Text = ""
                    End If
                Case TypeOf oCnt Is RadioButton
                    ' Leaves rbnTransOff as the only checked radio button, so a following save
                    ' writes Trance as False.
                    If oCnt.Name.ToLower = "rbntransoff" Then
                        DirectCast(oCnt, System.Windows.Forms.RadioButton).Checked = True
                    Else
                        DirectCast(oCnt, System.Windows.Forms.RadioButton).Checked = False
                    End If
            End Select
        Next oCnt
    End Sub

    ''' <summary>
    ''' Does nothing while m_bOpen is False. Otherwise it fills oEdt with the Description of the
    ''' combo's chosen item.
    ''' </summary>
    Private Sub ComboSelectedIndexChanged_(ByVal oCmb As GrapeCity.Win.Input.Combo, _
                                           ByVal oEdt As GrapeCity.Win.Input.Edit)
        If m_bOpen = False Then Exit Sub
        Dim iCd As Integer = oCmb.SelectedIndex

        Select Case iCd
            ' When no real item is chosen but text was typed, the text is matched exactly against
            ' the item Values. For example, typing 12 selects the item whose Value is 12. If
            ' nothing matches, the index becomes -1 and the edit box is emptied.
            Case 0, -1
                If oCmb.Text = "" Then
                    oEdt.Text = ""
                Else
                    oCmb.SelectedIndex = _
                            oCmb.FindStringExact(oCmb.Text, -1, GrapeCity.Win.Input.TargetMember.Value)
                    If oCmb.SelectedIndex = -1 Then
                        oEdt.Text = ""
                    End If
                End If
            Case Is >= 1
                oEdt.Text = oCmb.SelectedItem.Description.ToString
        End Select
    End Sub

    ''' <summary>
    ''' Shows frmSelectKana as a modal dialog, passing the kana type, m_iWeb and the saved user ID.
    ''' The combo's current index is kept in cd so it can be restored.
    ''' </summary>
    Private Sub ButtonClick_(ByVal oCmb As GrapeCity.Win.Input.Combo, ByVal oTypeNum As SelectKanaTypeNum)
        Dim cd As Integer = 0
        Dim rtn As System.Windows.Forms.DialogResult = Windows.Forms.DialogResult.None

        Using frmSKB As New frmSelectKana
            cd = oCmb.SelectedIndex
            frmSKB.TypeNumber = oTypeNum
            frmSKB.WebKbn = m_iWeb
            frmSKB.SetUserID = My.Settings.UserID

            rtn = frmSKB.ShowDialog(Me)
            Select Case rtn
                Case Windows.Forms.DialogResult.OK
                    ' cd is reused to hold the returned code. The item whose Value equals that
                    ' code is selected, so a code with no matching item leaves the combo at -1.
                    cd = frmSKB.CodeName
                    oCmb.SelectedIndex = oCmb.FindStringExact(cd.ToString, -1, GrapeCity.Win.Input.TargetMember.Value)
                Case Windows.Forms.DialogResult.Cancel
                    ' Cancel restores the earlier index, falling back to 0 when nothing had been
                    ' selected before.
                    If cd = -1 Then
                        oCmb.SelectedIndex = 0
                    Else
                        oCmb.SelectedIndex = cd
                    End If
                Case Else
                    ' Any other dialog result restores the earlier index as it was, including -1.
                    oCmb.SelectedIndex = cd
            End Select
        End Using
    End Sub
End Class
