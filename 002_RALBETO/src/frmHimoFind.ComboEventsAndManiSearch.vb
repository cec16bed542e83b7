' Handles the combo events and the manifest search of the frmHimoFind form. The selection handlers
' pair each code combo with a name box, and they reload dependent lists: a company choice refills
' cmbShcode, and a kind choice refills cmbNcode. ReadXmlFile_ copies saved criteria from an
' XmlFileSanpaiWeb into the controls. DoManiSearch_ collects the criteria through SetCompData_ by
' reference, runs one of two table adapter queries and fills dgvMani one row at a time. The shared
' state is m_bOpen, which gates the code/name sync, and m_comboErrInfo, which gets its caption and
' text only from SetBalloonTipInfo_ and is shown by both Validating handlers.
Option Strict Off
Option Explicit On
Imports Microsoft
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.ApplicationServices
Imports GrapeCity.Win.Input
Imports RALBETO.CommonConst
Partial Public Class frmHimoFind
    Inherits System.Windows.Forms.Form


#Region " Event "

    ''' <summary>
    ''' While m_bOpen is False nothing happens, so filling or resetting the list does not reach
    ''' ComboSelectedIndexChanged_; after that, the combo and edtSname are handed to it together.
    ''' </summary>
    Private Sub cmbScode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbScode.SelectedIndexChanged

        If m_bOpen = False Then Exit Sub
        Dim c As Combo = CType(sender, Combo)
        ComboSelectedIndexChanged_(c, Me.edtSname)

    End Sub

    ''' <summary>
    ''' Runs the selection handler first so that typed text is applied even when the index did not
    ''' change. If the text matches no item (index -1), the balloon tip is shown and the focus
    ''' change is cancelled. An empty combo passes validation.
    ''' </summary>
    Private Sub cmbScode_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbScode.Validating

        Dim c As Combo = CType(sender, Combo)

        ' The CancelEventArgs is passed where an EventArgs is expected, which is allowed because
        ' it derives from EventArgs.
        cmbScode_SelectedIndexChanged(c, e)

        If c.SelectedIndex = -1 AndAlso c.Text <> "" Then
            TipMsg.Show(c, m_comboErrInfo)
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' Pressing K while cmbSScode has focus clicks btnSSkana; no other key is handled here.
    ''' </summary>
    Private Sub cmbSScode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbSScode.KeyDown

        Select Case e.KeyCode

            Case Keys.K
                btnSSkana.PerformClick()

        End Select

    End Sub

    ''' <summary>
    ''' Same as the cmbScode handler, but it pairs cmbSScode with edtSSname and is gated by the same
    ''' m_bOpen flag.
    ''' </summary>
    Private Sub cmbSScode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSScode.SelectedIndexChanged

        If m_bOpen = False Then Exit Sub
        Dim c As Combo = CType(sender, Combo)
        ComboSelectedIndexChanged_(c, Me.edtSSname)

    End Sub

    ''' <summary>
    ''' Same check as cmbScode_Validating: unmatched non-empty text keeps the focus on cmbSScode and
    ''' shows the shared m_comboErrInfo tip.
    ''' </summary>
    Private Sub cmbSScode_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbSScode.Validating

        Dim c As Combo = CType(sender, Combo)

        cmbSScode_SelectedIndexChanged(c, e)

        If c.SelectedIndex = -1 AndAlso c.Text <> "" Then
            TipMsg.Show(c, m_comboErrInfo)
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' Indexes -1, 0 and 1 leave cmbShcode as it is, and it is not reset either. For any later
    ''' item, the item's Value is cast to Integer and cmbShcode is reloaded from it. For example, an
    ''' item at index 3 with Value 5 calls SetComboKing.Sho(cmbShcode, 5).
    ''' </summary>
    Private Sub cmbCocode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCocode.SelectedIndexChanged

        Dim c As Combo = CType(sender, Combo)

        Select Case c.SelectedIndex

            Case -1, 0, 1

            Case Else
                SetComboKing.Sho(cmbShcode, CType(CType(c.SelectedItem, ListItemBase).Value, Integer))

        End Select

    End Sub

    ''' <summary>
    ''' Works the same way as the company handler, but it reloads cmbNcode through CCmbAsp.Nam. It
    ''' then clears the name selection so that a name picked under the previous kind is not kept.
    ''' </summary>
    Private Sub cmbKcode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbKcode.SelectedIndexChanged

        Dim c As Combo = CType(sender, Combo)

        Select Case c.SelectedIndex

            Case -1, 0, 1

            Case Else
                CCmbAsp.Nam(cmbNcode, CType(CType(c.SelectedItem, ListItemBase).Value, Integer))
                Me.cmbNcode.SelectedIndex = -1

        End Select

    End Sub

#End Region

#Region " Method "

    ''' <summary>
    ''' Fills the one balloon-tip object that both Validating handlers display. It must run before
    ''' they can show a meaningful message, and AutoClose lets the tip close by itself.
    ''' </summary>
    Private Sub SetBalloonTipInfo_()

        With m_comboErrInfo
            .Caption = "不正な入力"
            .Icon = IconType.Exclamation
            .Text = "入力されたコードはありません。"
            .AutoClose = True

        End With

    End Sub

    ''' <summary>
    ''' Loads every code combo. cmbShcode and cmbJcode start from the argument 0 and cmbNcode from
    ''' -1, so the dependent lists start out unfiltered until a company or kind is chosen. The first
    ''' items of cmbHimoChk and cmbComp are then selected. For cmbComp, index 0 means no quantity
    ''' filter in SetCompData_.
    ''' </summary>
    Private Sub SetCombo_()

        SetComboKing.CoCode(cmbCocode)
        SetComboKing.Sho(cmbShcode, 0)
        SetComboKing.Hcode(cmbHcode)
        SetComboKing.Jcode(cmbJcode, 0)
        SetComboKing.Tcode(cmbTcode)
        SetComboKing.Scode(cmbScode)
        SetComboKing.Scode(cmbSScode)

        CCmbAsp.Kind(cmbKcode)
        SetComboKing.Nam(cmbNcode, -1)

        SetComboKing.Unit(cmbUncode)

        Me.cmbHimoChk.SelectedIndex = 0
        Me.cmbComp.SelectedIndex = 0

    End Sub

    'mani find 値取得

    Private Sub ReadXmlFile_()

        ' Saved criteria are read into x, and x.ReadXmlFile must run before any of its properties
        ' are used.
        Dim x As New XmlFileSanpaiWeb
        ' Serves as a floor: a stored date that is not later than this value is treated as unset,
        ' and its control is left as DoClear_ set it.
        Dim preDt As Date = CDate("1900/01/01")

        ' DoClear_ runs before anything is applied, so fields that have no usable stored value do
        ' not keep what an earlier search entered.
        Call DoClear_()

        x.ReadXmlFile()

        'mani find 設定

        If x.MdateSta > preDt Then dteMdateSta.Value = x.MdateSta
        If x.MdateEnd > preDt Then dteMdateEnd.Value = x.MdateEnd
        ' Number ranges and order-number texts are copied without a floor check, so a stored 0 or
        ' empty string is written as it is.
        numMnoSta.Value = x.MnoSta
        numMnoEnd.Value = x.MnoEnd
        edtOrdSta.Text = x.OrdnoSta
        edtOrdEnd.Text = x.OrdnoEnd
        If x.TdateSta > preDt Then dteTdateSta.Value = x.TdateSta
        If x.TdateEnd > preDt Then dteTdateEnd.Value = x.TdateEnd
        If x.SdateSta > preDt Then dteSdateSta.Value = x.SdateSta
        If x.SdateEnd > preDt Then dteSdateEnd.Value = x.SdateEnd
        If x.SSdateSta > preDt Then dteSSdateSta.Value = x.SSdateSta
        If x.SSdateEnd > preDt Then dteSSdateEnd.Value = x.SSdateEnd
        If x.UdateSta > preDt Then dteUdateSta.Value = x.UdateSta
        If x.UdateEnd > preDt Then dteUdateEnd.Value = x.UdateEnd
        numKeySta.Value = x.KeyNumSta
        numKeyEnd.Value = x.KeyNumEnd

        ' The company must be selected before the sub-code. Setting cmbCocode fires its
        ' SelectedIndexChanged handler, which reloads cmbShcode for that company before the next
        ' line searches it. A code with no matching Value gives -1 and leaves the combo
        ' unselected.
        Me.cmbCocode.SelectedIndex = cmbCocode.FindStringExact(x.CoCode.ToString, -1, TargetMember.Value)
        Me.cmbShcode.SelectedIndex = cmbShcode.FindStringExact(x.ShCode.ToString, -1, TargetMember.Value)

        cmbHcode.SelectedIndex = cmbHcode.FindStringExact(x.Hcode.ToString, -1, TargetMember.Value)
        cmbJcode.SelectedIndex = cmbJcode.FindStringExact(x.Jcode.ToString, -1, TargetMember.Value)
        cmbTcode.SelectedIndex = cmbTcode.FindStringExact(x.Tcode.ToString, -1, TargetMember.Value)
        ' These two assignments also fire the code/name sync handlers, which act only once m_bOpen
        ' is True.
        cmbScode.SelectedIndex = cmbScode.FindStringExact(x.Scode.ToString, -1, TargetMember.Value)
        cmbSScode.SelectedIndex = cmbSScode.FindStringExact(x.SScode.ToString, -1, TargetMember.Value)

        ' Same order rule as the company pair: the kind change reloads cmbNcode and sets it to -1,
        ' and only then is the stored name code looked up in the new list.
        cmbKcode.SelectedIndex = cmbKcode.FindStringExact(x.KindCode.ToString, -1, TargetMember.Value)
        cmbNcode.SelectedIndex = cmbNcode.FindStringExact(x.NameCode.ToString, -1, TargetMember.Value)

        numQuant.Value = x.QuantValue
        ' cmbComp and cmbHimoChk are searched with FindString, not FindStringExact, so the first
        ' item whose Value starts with the stored text is chosen.
        Me.cmbComp.SelectedIndex = cmbComp.FindString(x.QuantComp.ToString, -1, TargetMember.Value)
        cmbUncode.SelectedIndex = cmbUncode.FindStringExact(x.UnCode.ToString, -1, TargetMember.Value)
        rbnTransOn.Checked = x.Trance
        cmbHimoChk.SelectedIndex = cmbHimoChk.FindString(x.HimoChk.ToString, -1, TargetMember.Value)


    End Sub

    ''' <summary>
    ''' bTrans chooses the query. True calls GetDataByManiFind1 and False calls GetDataByManiFind2,
    ''' both with the same argument list from SetCompData_. The results replace the grid's contents,
    ''' and edtCount shows the row count.
    ''' </summary>
    Private Sub DoManiSearch_(ByVal bTrans As Boolean)

        Dim _Dt As dsAspGrid.msdata_findDataTable = Nothing
        Dim _Dr As dsAspGrid.msdata_findRow = Nothing
        Dim _DrGrid As DataGridViewRow = Nothing

        Dim _dteMsta As Nullable(Of Date) = Nothing
        Dim _dteMend As Nullable(Of Date) = Nothing
        Dim _dcMsta As Nullable(Of Decimal) = Nothing
        Dim _dcMend As Nullable(Of Decimal) = Nothing
        Dim _sOsta As String = Nothing
        Dim _sOend As String = Nothing
        Dim _dteTsta As Nullable(Of Date) = Nothing
        Dim _dteTend As Nullable(Of Date) = Nothing
        Dim _dteSsta As Nullable(Of Date) = Nothing
        Dim _dteSend As Nullable(Of Date) = Nothing
        Dim _dteSSsta As Nullable(Of Date) = Nothing
        Dim _dteSSend As Nullable(Of Date) = Nothing
        Dim _dteUsta As Nullable(Of Date) = Nothing
        Dim _dteUend As Nullable(Of Date) = Nothing
        ' The key-number bounds are plain Integers, unlike the nullable criteria, so an unset
        ' bound reaches the query as 0 and not as Nothing.
        Dim _iKsta As Integer = 0
        Dim _iKend As Integer = 0
        Dim _iCocd As Nullable(Of Integer) = Nothing
        Dim _iShcd As Nullable(Of Integer) = Nothing
        Dim _iHcd As Nullable(Of Integer) = Nothing
        Dim _iJcd As Nullable(Of Integer) = Nothing
        Dim _iTcd As Nullable(Of Integer) = Nothing
        Dim _iScd As Nullable(Of Integer) = Nothing
        Dim _iSScd As Nullable(Of Integer) = Nothing
        Dim _iKcd As Nullable(Of Integer) = Nothing
        Dim _iNcd As Nullable(Of Integer) = Nothing
        Dim _dcQut1 As Nullable(Of Decimal) = Nothing
        Dim _dcQut2 As Nullable(Of Decimal) = Nothing
        Dim _dcQut3 As Nullable(Of Decimal) = Nothing
        Dim _iUncd As Nullable(Of Integer) = Nothing
        ' Assigning Nothing to a Boolean gives False, which is what both flags stay at unless
        ' SetCompData_ changes them.
        Dim _bFinal As Boolean = Nothing
        Dim _bYk As Boolean = Nothing

        ' Old rows are cleared while the form is disabled. DoEvents lets the emptied grid repaint
        ' before the query, which can be slow. The form is enabled again before the search starts.
        If dgvMani.Rows.Count > 0 Then

            Me.Enabled = False

            dgvMani.Rows.Clear()

            Application.DoEvents()

            edtCount.Text = ""

            Me.Enabled = True

        End If

        'マウスポインタービジー

        Me.Cursor = Cursors.WaitCursor

        ' Each ByRef local is filled only when its control holds a usable value, so every
        ' criterion left unset is passed to the adapter as Nothing (or 0 / False).
        Call SetCompData_(_dteMsta, _dteMend, _dcMsta, _dcMend, _sOsta, _sOend, _dteTsta, _dteTend, _dteSsta, _
                          _dteSend, _dteSSsta, _dteSSend, _dteUsta, _dteUend, _iKsta, _iKend, _iCocd, _iShcd, _
                          _iHcd, _iJcd, _iTcd, _iScd, _iSScd, _iKcd, _iNcd, _dcQut1, _dcQut2, _dcQut3, _iUncd, _
                          _bFinal, _bYk)

        Using da As New dsAspGridTableAdapters.msdata_findTableAdapter

            ' Passes 600 to the adapter's SetCommandTimeOut, because the defaults may be too short
            ' for broad searches.
            da.SetCommandTimeOut(600)

            If bTrans = True Then
                _Dt = da.GetDataByManiFind1(_iKsta, _iKend, _dcMsta, _dcMend, _dteMsta, _dteMend, _sOsta, _sOend, _
                                            _dteTsta, _dteTend, _dteSsta, _dteSend, _dteSSsta, _dteSSend, _
                                            _dteUsta, _dteUend, _iCocd, _iShcd, _iHcd, _iJcd, _
                                            _iTcd, _iScd, _iSScd, _iKcd, _iNcd, _dcQut1, _dcQut2, _
                                            _dcQut3, _iUncd, _bFinal, _bYk)

            Else
                _Dt = da.GetDataByManiFind2(_iKsta, _iKend, _dcMsta, _dcMend, _dteMsta, _dteMend, _sOsta, _sOend, _
                                            _dteTsta, _dteTend, _dteSsta, _dteSend, _dteSSsta, _dteSSend, _
                                            _dteUsta, _dteUend, _iCocd, _iShcd, _iHcd, _iJcd, _
                                            _iTcd, _iScd, _iSScd, _iKcd, _iNcd, _dcQut1, _dcQut2, _
                                            _dcQut3, _iUncd, _bFinal, _bYk)

            End If
        End Using

        ' Each result row gets a blank grid row, which is then fetched as the last row and filled
        ' by column name. The registration number is always copied. Every other column is copied
        ' only when it is not DBNull, so null fields leave their cells empty.
        If _Dt.Count > 0 Then

            For Each _Dr In _Dt

                dgvMani.Rows.Add()
                ' The last row is read back right after Rows.Add, so _DrGrid always points at the
                ' row just added. After the loop it still points at the final row.
                _DrGrid = dgvMani.Rows(dgvMani.Rows.Count - 1)

                _DrGrid.Cells("key_num").Value = _Dr.登録番号

                If Not _Dr.Is交付日Null Then
                    _DrGrid.Cells("m_date").Value = _Dr.交付日
                End If

                If Not _Dr.Is交付番号Null Then
                    _DrGrid.Cells("m_no").Value = _Dr.交付番号
                End If

                If Not _Dr.Is整理番号Null Then
                    _DrGrid.Cells("ord_no").Value = _Dr.整理番号
                End If

                If Not _Dr.Iskind_codeNull Then
                    _DrGrid.Cells("kind_code").Value = _Dr.kind_code
                End If

                If Not _Dr.Isname_codeNull Then
                    _DrGrid.Cells("name_code").Value = _Dr.name_code
                End If

                If Not _Dr.Is廃棄物名称Null Then
                    _DrGrid.Cells("name_name").Value = _Dr.廃棄物名称
                End If

                If Not _Dr.Is数量Null Then
                    _DrGrid.Cells("quant").Value = _Dr.数量
                End If

                If Not _Dr.Isun_codeNull Then
                    _DrGrid.Cells("un_code").Value = _Dr.un_code
                End If

                If Not _Dr.Is単位Null Then
                    _DrGrid.Cells("un_name").Value = _Dr.単位
                End If

                If Not _Dr.Ish_codeNull Then
                    _DrGrid.Cells("h_code").Value = _Dr.h_code
                End If

                If Not _Dr.Is排出事業者名Null Then
                    _DrGrid.Cells("h_name").Value = _Dr.排出事業者名
                End If

                If Not _Dr.Isj_codeNull Then
                    _DrGrid.Cells("j_code").Value = _Dr.j_code
                End If

                If Not _Dr.Is排出事業場名Null Then
                    _DrGrid.Cells("j_name").Value = _Dr.排出事業場名
                End If

                If Not _Dr.Ist_codeNull Then
                    _DrGrid.Cells("t_code").Value = _Dr.t_code
                End If

                If Not _Dr.Is運搬受託者名Null Then
                    _DrGrid.Cells("t_name").Value = _Dr.運搬受託者名
                End If

                If Not _Dr.Iss_codeNull Then
                    _DrGrid.Cells("s_code").Value = _Dr.s_code
                End If

                If Not _Dr.Is処分受託者Null Then
                    _DrGrid.Cells("s_name").Value = _Dr.処分受託者
                End If

                If Not _Dr.Isco_code1Null Then
                    ' Company and sub-code come from the co_code1 and sh_code1 fields of the
                    ' result row, not from fields named co_code or sh_code.
                    _DrGrid.Cells("co_code").Value = _Dr.co_code1
                End If

                If Not _Dr.Issh_code1Null Then
                    _DrGrid.Cells("sh_code").Value = _Dr.sh_code1
                End If

                If Not _Dr.Is処分方法Null Then
                    _DrGrid.Cells("sh_name").Value = _Dr.処分方法
                End If

                If Not _Dr.Is運搬終了日Null Then
                    _DrGrid.Cells("t_date").Value = _Dr.運搬終了日
                End If

                If Not _Dr.Is処分終了日Null Then
                    _DrGrid.Cells("s_date").Value = _Dr.処分終了日
                End If

                If Not _Dr.Is最終処分日Null Then
                    _DrGrid.Cells("ss_date").Value = _Dr.最終処分日
                End If

                If Not _Dr.Is最終更新日Null Then
                    _DrGrid.Cells("u_date").Value = _Dr.最終更新日
                End If


                If Not _Dr.Isu_tantoNull Then
                    _DrGrid.Cells("u_tanto").Value = _Dr.u_tanto
                End If

                If Not _Dr.Is最終更新者Null Then
                    _DrGrid.Cells("u_name").Value = _Dr.最終更新者
                End If

            Next


        End If

        ' The counter reads as position 1 of the total. For example, 25 rows give "1 / 25", and no
        ' rows clears it.
        If _Dt.Count > 0 Then
            edtCount.Text = "1" & " / " & dgvMani.Rows.Count

        Else
            edtCount.Text = ""

        End If

        If _DrGrid Is Nothing = False Then
            _DrGrid.Dispose()

        End If

        If _Dt Is Nothing = False Then
            _Dt.Dispose()
        End If

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Turns the control values into query criteria. A parameter is assigned only when its control
    ''' holds a value, and a combo counts only at index 1 or higher, because index 0 (the first
    ''' item) and -1 mean no filter. Parameters that are not assigned keep the caller's initial
    ''' values.
    ''' </summary>
    Private Sub SetCompData_(ByRef dteMsta As Nullable(Of Date), _
                        ByRef dteMend As Nullable(Of Date), _
                        ByRef dcMsta As Nullable(Of Decimal), _
                        ByRef dcMend As Nullable(Of Decimal), _
                        ByRef sOsta As String, _
                        ByRef sOend As String, _
                        ByRef dteTsta As Nullable(Of Date), _
                        ByRef dteTend As Nullable(Of Date), _
                        ByRef dteSsta As Nullable(Of Date), _
                        ByRef dteSend As Nullable(Of Date), _
                        ByRef dteSSsta As Nullable(Of Date), _
                        ByRef dteSSend As Nullable(Of Date), _
                        ByRef dteUsta As Nullable(Of Date), _
                        ByRef dteUend As Nullable(Of Date), _
                        ByRef iKsta As Integer, _
                        ByRef iKend As Integer, _
                        ByRef iCocd As Nullable(Of Integer), _
                        ByRef iShcd As Nullable(Of Integer), _
                        ByRef iHcd As Nullable(Of Integer), _
                        ByRef iJcd As Nullable(Of Integer), _
                        ByRef iTcd As Nullable(Of Integer), _
                        ByRef iScd As Nullable(Of Integer), _
                        ByRef iSScd As Nullable(Of Integer), _
                        ByRef iKcd As Nullable(Of Integer), _
                        ByRef iNcd As Nullable(Of Integer), _
                        ByRef dcQut1 As Nullable(Of Decimal), _
                        ByRef dcQut2 As Nullable(Of Decimal), _
                        ByRef dcQut3 As Nullable(Of Decimal), _
                        ByRef iUncd As Nullable(Of Integer), _
                        ByRef bFinal As Boolean, _
                        ByRef bYk As Boolean)

        '交付日
        If dteMdateSta.Value Is Nothing = False Then
            ' Formatting to yyyy/MM/dd and converting back with CDate drops the time of day, so
            ' the bound is midnight of the chosen day. The same is done for every date range
            ' below.
            dteMsta = CDate(dteMdateSta.Value.ToString("yyyy/MM/dd"))
        End If

        If dteMdateEnd.Value Is Nothing = False Then
            dteMend = CDate(dteMdateEnd.Value.ToString("yyyy/MM/dd"))
        End If

        '交付番号
        If numMnoSta.Value Is Nothing = False Then
            ' Only a number above 0 becomes a bound, so 0 or a negative value leaves the range end
            ' open.
            If CType(numMnoSta.Value, Decimal) > 0 Then
                dcMsta = CType(numMnoSta.Value, Decimal)
            End If
        End If

        If numMnoEnd.Value Is Nothing = False Then
            If CType(numMnoEnd.Value, Decimal) > 0 Then
                dcMend = CType(numMnoEnd.Value, Decimal)
            End If
        End If

        '整理番号
        If edtOrdSta.Text <> "" Then
            ' An empty order-number box leaves the bound as Nothing, not as an empty string.
            sOsta = edtOrdSta.Text
        End If

        If edtOrdEnd.Text <> "" Then
            sOend = edtOrdEnd.Text
        End If

        '運搬終了日
        If dteTdateSta.Value Is Nothing = False Then
            dteTsta = CDate(dteTdateSta.Value.ToString("yyyy/MM/dd"))
        End If

        If dteTdateEnd.Value Is Nothing = False Then
            dteTend = CDate(dteTdateEnd.Value.ToString("yyyy/MM/dd"))
        End If

        '処分終了日

        If dteSdateSta.Value Is Nothing = False Then
            dteSsta = CDate(dteSdateSta.Value.ToString("yyyy/MM/dd"))
        End If

        If dteSdateEnd.Value Is Nothing = False Then
            dteSend = CDate(dteSdateEnd.Value.ToString("yyyy/MM/dd"))
        End If

        If dteSSdateSta.Value Is Nothing = False Then
            dteSSsta = CDate(dteSSdateSta.Value.ToString("yyyy/MM/dd"))
        End If

        If dteSSdateEnd.Value Is Nothing = False Then
            dteSSend = CDate(dteSSdateEnd.Value.ToString("yyyy/MM/dd"))
        End If

        '最終更新日

        If dteUdateSta.Value Is Nothing = False Then
            dteUsta = CDate(dteUdateSta.Value.ToString("yyyy/MM/dd"))
        End If

        If dteUdateEnd.Value Is Nothing = False Then
            dteUend = CDate(dteUdateEnd.Value.ToString("yyyy/MM/dd"))
        End If

        '登録番号

        If numKeySta.Value Is Nothing = False Then
            ' A key number above 0 replaces the caller's 0. Otherwise the bound stays 0, which the
            ' query receives as the value for an unset bound.
            If CType(numKeySta.Value, Integer) > 0 Then
                iKsta = CType(numKeySta.Value, Integer)
            End If
        End If

        If numKeyEnd.Value Is Nothing = False Then
            If CType(numKeyEnd.Value, Integer) > 0 Then
                iKend = CType(numKeyEnd.Value, Integer)
            End If
        End If

        ' This differs from cmbCocode_SelectedIndexChanged: index 1 is ignored there for
        ' reloading, but here it already sets the company filter.
        If cmbCocode.SelectedIndex > 0 Then
            iCocd = CType(CType(cmbCocode.SelectedItem, GrapeCity.Win.Input.ListItemBase).Value, Integer)
        End If

        If cmbShcode.SelectedIndex > 0 Then
            iShcd = CType(CType(cmbShcode.SelectedItem, GrapeCity.Win.Input.ListItemBase).Value, Integer)
        End If

        If cmbHcode.SelectedIndex > 0 Then
            iHcd = CType(CType(cmbHcode.SelectedItem, ListItemBase).Value, Integer)
        End If

        If cmbJcode.SelectedIndex > 0 Then
            iJcd = CType(CType(cmbJcode.SelectedItem, ListItemBase).Value, Integer)
        End If

        If cmbTcode.SelectedIndex > 0 Then
            iTcd = CType(CType(cmbTcode.SelectedItem, ListItemBase).Value, Integer)
        End If

        If cmbScode.SelectedIndex > 0 Then
            iScd = CType(CType(cmbScode.SelectedItem, ListItemBase).Value, Integer)
        End If

        If cmbSScode.SelectedIndex > 0 Then
            iSScd = CType(CType(cmbSScode.SelectedItem, ListItemBase).Value, Integer)
        End If

        If cmbKcode.SelectedIndex > 0 Then
            iKcd = CType(CType(cmbKcode.SelectedItem, ListItemBase).Value, Integer)
        End If

        If cmbNcode.SelectedIndex > 0 Then
            iNcd = CType(CType(cmbNcode.SelectedItem, ListItemBase).Value, Integer)
        End If

        '数量
        If cmbComp.SelectedIndex > 0 Then

            ' The Value of the chosen comparison item decides which of dcQut1, dcQut2 or dcQut3
            ' gets numQuant; the other two stay Nothing. For example, Value 2 with numQuant 10
            ' gives dcQut2 = 10. A Value outside 1 to 3 sets none of them.
            Select Case CType(CType(Me.cmbComp.SelectedItem, GrapeCity.Win.Input.ListItemBase).Value, Integer)
                Case 1
                    dcQut1 = CType(numQuant.Value, Decimal)
                Case 2
                    dcQut2 = CType(numQuant.Value, Decimal)
                Case 3
                    dcQut3 = CType(numQuant.Value, Decimal)
            End Select

        End If

        If cmbUncode.SelectedIndex > 0 Then
            iUncd = CType(CType(cmbUncode.SelectedItem, ListItemBase).Value, Integer)
        End If

        ' No selection, Value 0 or any unlisted Value leaves bFinal False and bYk as it was. Value
        ' 1 sets both flags True. Value 2 sets bFinal True and bYk False.
        If cmbHimoChk.SelectedIndex = -1 Then
            bFinal = False
        Else
            Select Case CType(CType(cmbHimoChk.SelectedItem, ListItemBase).Value, Integer)
                Case 0
                    bFinal = False
                Case 1
                    bFinal = True
                    bYk = True
                Case 2
                    bFinal = True
                    bYk = False

                Case Else
                    bFinal = False
            End Select
        End If

        ' The issue-date start is never earlier than the day in dteMdate. If the start is unset or
        ' earlier, it is replaced by that day; a later start is kept. Even with an empty start
        ' box, the query always gets this lower bound.
        Dim _outDate As DateTime = CDate(Me.dteMdate.Value.ToString("yyyy/MM/dd"))
        If dteMsta.HasValue = False OrElse dteMsta < _outDate Then
            dteMsta = _outDate
        End If

    End Sub

#End Region

End Class
