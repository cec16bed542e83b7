' Prints 受渡確認票 slips for the rows selected in dgvManiR18. It does this either by filling an Excel
' data sheet from m_dtR18, m_dtR19 and m_dtR05, or by handing those tables to frmPrintUkewatashi,
' with the QR link base chosen from m_iWeb. It also opens the frmSelectKana and frmM102_Search
' lookups and catches F10 to toggle grid columns. It links a downloaded msdataRow (drIchi) to
' scale_hed and T_urihed rows, either by Mno or through a pending Scale_mani row: each Set… method
' checks for exactly one unlinked row, writes drIchi.key_num into it and copies a number back into
' drIchi. SetShiroNo_ and SetShiroNoEx_ leave the shiro number in m_iEvveno for UserOriginal_ to
' read afterwards, while the progress helpers drive pgbMani and lblProgress over the grid only
' when IsUketukeVisible_ allows.
Imports GrapeCity.Win.Input
Imports RALBETO_Select.ZipUtil
Imports System.IO

Partial Public Class frmWebDownload
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' QRコードURL
    ''' </summary>
    ''' <remarks></remarks>
    Private Const WEBDOWN_QRCODE As String = "https://www3.photo-upload.example/test/photoup.php"
    ''' <summary>
    ''' Base link for m_iWeb = 8, used both by PrintUke_ and as the return value of GetUrl_.
    ''' </summary>
    Private Const WEBDOWN_QRCODE_DEVP As String = "https://www4.photo-upload.example/test/photoup.php"
    ''' <summary>
    ''' Base link for m_iWeb = 9; unlike the other two it uses plain http.
    ''' </summary>
    Private Const WEBDOWN_QRCODE_DEMO As String = "http://www4.photo-upload.example/test/photoup.php"
#Region "変数定義"

#End Region

#Region "プロパティー"

#Region "   F10ダイアログ用データテーブル・ＣＳＶ用"
#End Region

#End Region


#Region "受渡確認票印刷"

    ''' <summary>
    ''' 受渡確認票出力
    ''' </summary>
    ''' <remarks>クイック検索時と修正時でカラムインデックスが変わるため必ずHeadertextで対応</remarks>
    Private Sub PrintUke_()
        Dim sFile As String = ""
        Dim c_data(,) As String = Nothing
        Dim iGyo As Integer = 0
        Dim iRetu As Integer = 0
        Dim oDgv As DataGridViewRow = Nothing
        Dim drR18 As dsSanpaiWEB.dtR18Row = Nothing
        Dim dcMno As Decimal = 0
        Dim iKeyNum As Integer = 0

        ' The print runs only when sFile names an existing file; the Using block disposes objEx
        ' before the temporary workbook is deleted below.
        If File.Exists(sFile) Then
            ' For each selected row the データ sheet is cleared and a fresh array is built, so values
            ' from the previous slip do not carry into the next printout.
            Using objEx As New CExcelEx(sFile)     'Excel操作Class

                '画面上の伝票(クイック検索)をFor文にてPrint
                For Each oDgv In dgvManiR18.SelectedRows

                    'テーブル全体クリア
                    objEx.ClearExcelSheet("データ")

                    '配列クリア
                    If c_data IsNot Nothing Then
                        Array.Clear(c_data, 0, c_data.Length - 1)
                    End If

                    '配列の要素数指定 0ｽﾀｰﾄなので要素数-1
                    'データ部に渡す配列　データ部は11行まで
                    ReDim c_data(10, m_dtR18.Columns.Count - 1)

                    '-- R18データ
                    drR18 = m_dtR18.FindByAutoNum(oDgv.Cells(WEBDOWN_KEY_R18).Value)
                    ' The array has 11 rows (0 to 10) and as many columns as m_dtR18. Row 0 holds
                    ' this R18 row, R19 rows start at row 1, R05 rows start at row 6, and row 9
                    ' column 0 later takes the QR link.
                    dcMno = drR18.Mno
                    ' web_KeyNum is kept for the key parameter of the QR link built further down.
                    iKeyNum = drR18.web_KeyNum
                    iRetu = 0
                    iGyo = 0
                    ' R18 columns are copied in table order, so cell (0, n) is the ToString of
                    ' column n of m_dtR18.
                    For i As Integer = 0 To m_dtR18.Columns.Count - 1
                        c_data(iGyo, iRetu) = drR18.Item(i).ToString
                        iRetu += 1
                    Next

                    If c_data Is Nothing = True Then
                        Exit For
                    End If

                    '-- R19データ
                    iGyo = 1
                    ' The filter is a DataTable expression on the numeric Mno, e.g. Mno 3001 gives
                    ' "web_Mno = 3001". Each matching R19 row takes the next array row.
                    For Each drR19 As DataRow In m_dtR19.Select("web_Mno = " & dcMno.ToString)
                        iRetu = 0
                        For i As Integer = 0 To m_dtR19.Columns.Count - 1
                            c_data(iGyo, iRetu) = drR19.Item(i).ToString
                            iRetu += 1
                        Next
                        iGyo += 1
                    Next
                    If c_data Is Nothing = True Then
                        Exit For
                    End If

                    '-- R05データ
                    iGyo = 6
                    ' R05 rows always restart at row 6 and are written after R19, so if more than
                    ' five R19 rows reach row 6 or beyond, the R05 values overwrite them.
                    For Each drR05 As DataRow In m_dtR05.Select("web_Mno = " & dcMno.ToString)
                        iRetu = 0
                        For i As Integer = 0 To m_dtR05.Columns.Count - 1
                            c_data(iGyo, iRetu) = drR05.Item(i).ToString
                            iRetu += 1
                        Next
                        iGyo += 1
                    Next

                    '通常
                    Select Case m_iWeb
                        Case 1
                            ' Row 9 column 0 receives the QR link and is written after the R05
                            ' rows, so the link is what lands in that cell. Example: RalbetoID
                            ' 200000153, key 12 and Mno 3001 give "?id=200000153&key=12&no=3001"
                            ' after the base URL. For any other m_iWeb value the cell keeps
                            ' whatever the R05 rows left there.
                            c_data(9, 0) = _
                                WEBDOWN_QRCODE _
                                & "?id=" & m_cWeb.Get_RalbetoID.ToString _
                                & "&key=" & iKeyNum.ToString _
                                & "&no=" & dcMno.ToString
                        Case 8
                            c_data(9, 0) = _
                                WEBDOWN_QRCODE_DEVP _
                                & "?id=" & m_cWeb.Get_RalbetoID.ToString _
                                & "&key=" & iKeyNum.ToString _
                                & "&no=" & dcMno.ToString
                        Case 9
                            c_data(9, 0) = _
                                WEBDOWN_QRCODE_DEMO _
                                & "?id=" & m_cWeb.Get_RalbetoID.ToString _
                                & "&key=" & iKeyNum.ToString _
                                & "&no=" & dcMno.ToString

                    End Select
                    ' The data sheet is filled with this row's array before 受渡確認票１ is printed, so
                    ' the printout follows the data just written.
                    objEx.SetDataSheet("データ", c_data)
                    objEx.PrintOut("受渡確認票１")
                    iGyo += 1

                Next   'dgv
            End Using
            '一時ファイル（temp.xlsx）を削除
            If File.Exists(WEBDOWN_EXCEL_FILE) Then
                ' Runs only after the Using block has ended and objEx has been disposed.
                File.Delete(WEBDOWN_EXCEL_FILE)
            End If
            If oDgv IsNot Nothing Then
                oDgv.Dispose()
            End If
        End If
    End Sub

    Private Sub PrintUkeEx_()

        ' Shows the slip form modally with the grid, all three tables and the ID. The QR text is
        ' only the base link from GetUrl_, which is empty for m_iWeb values other than 1, 8 and 9.
        Using oFrm As New frmPrintUkewatashi
            oFrm.SetDataGrid = dgvManiR18
            oFrm.SetDtR18 = m_dtR18
            oFrm.SetDtR19 = m_dtR19
            oFrm.SetDtR05 = m_dtR05
            oFrm.SetRalbetoID = m_cWeb.Get_RalbetoID
            oFrm.SetQrText = GetUrl_()
            oFrm.ShowDialog(Me)
        End Using

    End Sub

    ''' <summary>
    ''' 受渡確認票用に一時ファイル名を決定する。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>SaveFileDialogを使用</remarks>
    Private Function GetSaveFileName() As String
        Dim sFileName As String = ""
        Using ofld As New SaveFileDialog
            ' With AddExtension and DefaultExt set, a name typed without an extension gets .xlsx
            ' appended.
            ofld.AddExtension = True
            ofld.DefaultExt = ".xlsx"

            If ofld.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
                sFileName = ofld.FileName
            End If
        End Using
        ' Returns an empty string when the dialog is cancelled, so callers must treat "" as no
        ' file chosen.
        Return sFileName
    End Function

#End Region

    Private Sub DoFindKana_(ByVal oCmb As Combo, ByVal iType As CmCast.SelectKanaTypeNum, ByVal iIdx As Integer)
        Dim dRet As DialogResult = Windows.Forms.DialogResult.None
        ' The combo's index before the dialog; Cancel restores it.
        Dim idxCmb As Integer = oCmb.SelectedIndex
        Using frm As New frmSelectKana
            '検索モード　WEB
            frm.WebKbn = m_iWeb
            '検索モード　ｶﾅ
            frm.TypeNumber = iType
            '初期選択値
            If iIdx > 0 Then
                ' Only a positive iIdx preselects an entry; 0 or less leaves the dialog's own
                ' default.
                frm.CodeName = iIdx
            End If

            'クラスプロパティーセット
            frm.NewView = True  '画面を再表示
            frm.SelJ = True     'F5:除外を選択
            frm.SetUserID = My.Settings.UserID

            dRet = frm.ShowDialog(Me)

            Select Case dRet
                Case System.Windows.Forms.DialogResult.OK

                    ' Three kinds return their pick in CodePlace; every other kind uses CodeName.
                    Select Case iType
                        Case CmCast.SelectKanaTypeNum.ChakubaKbn
                            idxCmb = frm.CodePlace
                        Case CmCast.SelectKanaTypeNum.NioroshiKbn
                            idxCmb = frm.CodePlace
                        Case CmCast.SelectKanaTypeNum.ShukaSaki
                            idxCmb = frm.CodePlace
                        Case Else
                            idxCmb = frm.CodeName
                    End Select
                    ' The pick is matched as exact text against the items' Value member, e.g. a
                    ' code of 5 searches for "5".
                    oCmb.SelectedIndex = oCmb.FindStringExact(idxCmb.ToString, -1, TargetMember.Value)
                Case System.Windows.Forms.DialogResult.Cancel
                    ' Cancel restores the earlier selection, falling back to the first item when
                    ' nothing was selected (-1).
                    If idxCmb = -1 Then
                        oCmb.SelectedIndex = 0
                    Else
                        oCmb.SelectedIndex = idxCmb
                    End If

                Case Else
                    ' Any other dialog result resets the combo to its first item.
                    oCmb.SelectedIndex = 0
            End Select

        End Using

    End Sub

    ''' <summary>
    ''' iKind and iName are written only when the dialog is shown; otherwise they keep the caller's
    ''' values and the result stays False.
    ''' </summary>
    Private Function DoFindKind_(ByVal oDgv As DataGridViewRow, ByRef iKind As Integer, ByRef iName As Integer, ByVal bKind As Boolean) As Boolean
        DoFindKind_ = False
        Dim iVal As Integer = 0

        ' Non-numeric text, or a value of 0 or below, skips the lookup and returns False.
        If Integer.TryParse(oDgv.Cells("db_ManiKbnR18").Value.ToString, iVal) Then
            If iVal > 0 Then
                Using frm As New frmM102_Search
                    frm.SetFreeKidou = 0
                    frm.Kind_code = CInt(oDgv.Cells("db_KindCodeR18").Value)
                    ' CheckDisp decides whether the dialog opens at all; when it does not, the
                    ' method returns False.
                    If frm.CheckDisp Then
                        frm.StartPosition = FormStartPosition.CenterParent
                        frm.ShowDialog()
                        ' True means the user confirmed a kind rather than cancelling.
                        DoFindKind_ = Not frm.Cancel
                        iKind = frm.Kind_code
                        iName = frm.Name_code
                    End If
                End Using

            End If
        End If
    End Function

    ''' <summary>
    ''' F10ボタン押下時の処理
    ''' </summary>
    ''' <param name="pMsg"></param>
    ''' <returns></returns>
    ''' <remarks>pMsgの中身が検索ボタンの場合</remarks>
    Protected Overrides Function ProcessKeyPreview(ByRef pMsg As System.Windows.Forms.Message) As Boolean
        'Windows.Forms.Message（pMsg）のWParam（型：IntPtr）プロパティー
        'F10ボタン押下時の処理
        If pMsg.WParam = Keys.F10 Then
            ' A True m_bF10_Processed suppresses handling for exactly one previewed message,
            ' because it is reset to False below on every call.
            If m_bF10_Processed = False Then
                ' &H105 is WM_SYSKEYUP. Windows reports F10 as a system key, so acting on key-up
                ' fires once per press rather than on each key repeat.
                If pMsg.Msg = &H105 Then
                    'F10押下処理
                    Do_F10_(pMsg.WParam)
                End If
            End If
        End If
        m_bF10_Processed = False
        ' The base preview still runs, so the F10 message continues to the form's normal handling.
        Return MyBase.ProcessKeyPreview(pMsg)
    End Function

    ''' <summary>
    '''  F10押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Do_F10_(ByVal Key As ButtonKeys)

        If Key = Keys.F10 Then
            VisibleDataGridViewColumn_(Nothing)

        End If
    End Sub


    Private Function SetMaxDate_(ByVal datDate As DateTime) As DateTime
        ' One month forward, then one day back: the 1st of a month gives the last day of that
        ' month, and the 15th gives the 14th of the next month.
        Return DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, datDate))
    End Function
    Private Function SetMaxMno_(ByVal dcMno As Decimal) As Decimal
        ' Upper Mno bound 3000 above the given value, e.g. 1000 gives 4000.
        Return dcMno + 3000
    End Function
    ''' <summary>
    ''' ralbeto_idがgc_SanpaiWebDemoAspKbnのとき、SMSIDチェックにパスさせたい
    ''' </summary>
    Private Function Is4roDone_(ByRef dt As dsSanpaiWEB.scale_hedDataTable, ByRef dr As dsSanpaiWEB.scale_hedRow) As Boolean
        ' True only when exactly one scale_hed row came back with a non-zero mani_number, end_flag
        ' of 9 or more, sync_ichiro False and sync_ichiro_num null or not positive. dr is set to
        ' that row whenever the count is one, even if a later test fails.
        Is4roDone_ = False
        '■開発環境
        If m_bEnv OrElse IsSmsidDone_() Then
            '一回のMNOで２レコード以上あったら処理に問題あるとして警告処理とする為の件数
            Dim iCnt As Integer = dt.Count
            ' Two or more rows for one Mno count as a problem, so they never pass.
            If iCnt = 1 Then
                dr = dt(0)
                If dr.Ismani_numberNull = False AndAlso dr.mani_number <> 0 Then
                    If dr.Isend_flagNull = False AndAlso dr.end_flag >= 9 Then
                        If dr.sync_ichiro = False Then
                            If dr.Issync_ichiro_numNull OrElse dr.sync_ichiro_num <= 0 Then
                                Is4roDone_ = True
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Function
    Private Function IsSmsidDone_() As Boolean
        ' Returns True in the development environment, for the two named IDs, for IDs of 900000000
        ' and above, and for the listed IDs; otherwise the result depends on AspKbn.
        IsSmsidDone_ = False
        '■開発環境
        If m_bEnv Then
            Return True
        End If
        ' Any RalbetoID not matched by these cases still passes when AspKbn is 8 or 9.
        Select Case m_cWeb.Get_RalbetoID
            Case WEBDOWN_JALBEVIK
                Return True
            Case WEBDOWN_EVVENO
                Return True
            Case Is >= 900000000
                Return True
            ' Only 123456789 and 111111111 through 888888888 matter here; 987654321 and 999999999
            ' are already caught by the case above.
            Case 987654321, 123456789, 111111111, 222222222, 333333333, 444444444 _
                , 555555555, 666666666, 777777777, 888888888, 999999999
                Return True
            Case Else
                '■サンプルを変える場合（AspKbn = 8,9）
                Select Case m_cWeb.AspKbn
                    Case 8, 9
                        Return True
                End Select
        End Select
    End Function
    Private Function Is4roKingDone_(ByRef dr As dsSanpaiWEB.scale_hedRow) As Boolean
        Is4roKingDone_ = False
        If dr.sync_king Then
            Dim iKingNum As Integer = dr.sync_king_num
        End If
    End Function

    ''' <summary>
    ''' 通信や処理の不具合により、Mnoから４ろ番号が取得できない場合または本社集約等により、３番号の管理をせず
    ''' 頭から４ろ番号がMnoにのっている場合
    ''' </summary>
    Private Function SetShiroNo_(ByVal dcMno As Decimal, ByRef drIchi As dsAspData.msdataRow) As Boolean
        'データ取得
        Dim adpUp As New dsSanpaiWEBTableAdapters.QueriesTableAdapterUpdateDB
        Dim adpR_scale As New dsSanpaiWEBTableAdapters.scale_hedTableAdapter
        Dim dt As dsSanpaiWEB.scale_hedDataTable = Nothing
        Dim dr As dsSanpaiWEB.scale_hedRow = Nothing
        Dim bRet As Boolean = False
        ' Cleared first so that UserOriginal_ sees 0 when this call links no scale_hed row.
        m_iEvveno = 0

        dt = adpR_scale.GetDataByMno(dcMno)
        '対象データがあるか（MNOはプライマリー）
        If Is4roDone_(dt, dr) Then
            ' Storing a positive key_num in sync_ichiro_num makes Is4roDone_ reject this row on
            ' any later call.
            dr.sync_ichiro_num = drIchi.key_num
            adpR_scale.Update(dr)
            ' drIchi gets the scale_hed den_no as its shiro number, and its king number is set to
            ' 0 until the step below supplies one.
            drIchi.shiro_number = dr.den_no
            drIchi.king_num = 0
            If m_cWeb.Get_RalbetoID = WEBDOWN_EVVENO Then
                m_iEvveno = dr.den_no
            End If
            If Is4roKingDone_(dr) = False Then
                drIchi.king_num = dr.sync_king_num
                ' UpdateQueryTurihedKey receives key_num and sync_king_num; only this path sets
                ' the result to True.
                adpUp.UpdateQueryTurihedKey(New Nullable(Of Integer)(drIchi.key_num), dr.sync_king_num)
                bRet = True
            End If
        End If

        ' The table and both adapters are disposed on every path, whether or not a row was linked.
        If dt IsNot Nothing Then
            dt.Dispose()
        End If
        adpR_scale.Dispose()
        adpUp.Dispose()

        Return bRet
    End Function
    Private Function SetShiroNoEx_(ByVal dcMno As Decimal, ByRef drIchi As dsAspData.msdataRow) As Boolean
        'データ取得
        Dim adpR_scale As New dsSanpaiWEBTableAdapters.scale_hedTableAdapter
        Dim dt As dsSanpaiWEB.scale_hedDataTable = Nothing
        Dim dr As dsSanpaiWEB.scale_hedRow = Nothing
        Dim adpU As New dsSanpaiWEBTableAdapters.Scale_maniTableAdapter
        Dim dtU As dsSanpaiWEB.Scale_maniDataTable = Nothing
        Dim bRet As Boolean = False

        ' Unless IsSmsidDone_ passes, nothing is read or changed and False is returned.
        If IsSmsidDone_() Then
            dtU = adpU.GetDataByMno(dcMno)
            ' Exactly one pending Scale_mani row for this Mno is required; its c_shiro is the key
            ' used to find the scale_hed row.
            If dtU.Count = 1 Then
                ' Skipped when drIchi already has a non-zero shiro number.
                If drIchi.Isshiro_numberNull OrElse drIchi.shiro_number = 0 Then
                    dt = adpR_scale.GetDataByKey(dtU(0).c_shiro)
                    If dt.Count = 1 Then
                        dr = dt(0)
                        ' The scale_hed row is linked only if neither mani_number nor
                        ' sync_ichiro_num is set yet. A row that is already linked keeps its
                        ' values, but drIchi still takes c_shiro.
                        If dr.Ismani_numberNull OrElse dr.mani_number = 0 Then
                            If dr.Issync_ichiro_numNull OrElse dr.sync_ichiro_num = 0 Then
                                dr.mani_number = dcMno
                                dr.sync_ichiro_num = drIchi.key_num
                                adpR_scale.Update(dr)
                            End If
                        End If
                    End If
                    drIchi.shiro_number = dtU(0).c_shiro
                    If m_cWeb.Get_RalbetoID = WEBDOWN_EVVENO Then
                        If dr IsNot Nothing Then
                            m_iEvveno = dr.den_no
                        Else
                            m_iEvveno = 0
                        End If
                    End If
                    ' The consumed Scale_mani row is deleted and saved, so a later call for the
                    ' same Mno finds no pending row.
                    dtU(0).Delete()
                    adpU.Update(dtU)
                    If m_cWeb.Get_RalbetoID = WEBDOWN_EVVENO Then
                        ' When no scale_hed row was found, or its den_no is 0, m_iEvveno falls
                        ' back to the shiro number just set.
                        If m_iEvveno = 0 Then
                            m_iEvveno = drIchi.shiro_number
                        End If
                    End If
                    bRet = True
                End If
            End If
            If bRet = False Then
                ' With exactly one Scale_mani row present, both branches delete it, so a pending
                ' row is removed even when drIchi already had a shiro number.
                If dtU.Count = 1 AndAlso drIchi.shiro_number = dtU(0).c_shiro Then
                    dtU(0).Delete()
                    adpU.Update(dtU)
                ElseIf dtU.Count = 1 Then
                    dtU(0).Delete()
                    adpU.Update(dtU)
                End If
            End If
        End If

        If dtU IsNot Nothing Then
            dtU.Dispose()
        End If
        If dt IsNot Nothing Then
            dt.Dispose()
        End If
        adpR_scale.Dispose()

        Return bRet
    End Function
    Private Function IsKingDone_(ByRef dt As dsSanpaiWEB.T_urihedDataTable, ByRef dr As dsSanpaiWEB.T_urihedRow) As Boolean
        ' Same pattern as Is4roDone_ on T_urihed: one row only, with a non-zero mani_number,
        ' checked against the closing flags, sync_number and key_num.
        IsKingDone_ = False
        '■開発環境
        If m_bEnv OrElse IsSmsidDone_() Then
            '一回のMNOで２レコード以上あったら処理に問題あるとして警告処理とする為の件数
            Dim iCnt As Integer = dt.Count
            If iCnt = 1 Then
                dr = dt(0)
                If dr.Ismani_numberNull = False AndAlso dr.mani_number <> 0 Then
                    'チェック13で売上þ支払データを作るので支払データの処理済区分も見る必要あり
                    If dr.shime_kbn <> 9 OrElse dr.shime_kbn_shiharai <> 9 Then
                        ' A sync_number of 1 rejects the row.
                        If dr.sync_number <> 1 Then
                            If dr.Iskey_numNull OrElse dr.key_num <= 0 Then
                                IsKingDone_ = True
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Function
    ''' <remarks>
    ''' （市販）Kingを処理しないタイプのSMSの場合、KingNoをいれるとマニフェストの内容を消去するため</remarks>
    Private Function SetKingNo_(ByVal dcMno As Decimal, ByRef drIchi As dsAspData.msdataRow) As Boolean
        'データ取得
        Dim adpR_thed As New dsSanpaiWEBTableAdapters.T_urihedTableAdapter
        Dim dt As dsSanpaiWEB.T_urihedDataTable = Nothing
        Dim dr As dsSanpaiWEB.T_urihedRow = Nothing
        Dim bRet As Boolean = False

        dt = adpR_thed.GetDataByMno(dcMno)
        If IsKingDone_(dt, dr) Then
            ' Stores the downloaded key_num in T_urihed and copies its den_no into
            ' drIchi.king_num. The row passed IsKingDone_ only because it had no positive key yet.
            dr.key_num = drIchi.key_num
            adpR_thed.Update(dr)
            drIchi.king_num = dr.den_no
            bRet = True
        End If

        If dt IsNot Nothing Then
            dt.Dispose()
        End If
        adpR_thed.Dispose()

        Return bRet
    End Function
    Private Function SetKingNoEx_(ByVal dcMno As Decimal, ByRef drIchi As dsAspData.msdataRow) As Boolean
        'データ取得
        Dim adpR_thed As New dsSanpaiWEBTableAdapters.T_urihedTableAdapter
        Dim dt As dsSanpaiWEB.T_urihedDataTable = Nothing
        Dim dr As dsSanpaiWEB.T_urihedRow = Nothing
        Dim adpU As New dsSanpaiWEBTableAdapters.Scale_maniTableAdapter
        Dim dtU As dsSanpaiWEB.Scale_maniDataTable = Nothing
        Dim bRet As Boolean = False

        If IsSmsidDone_() Then
            dtU = adpU.GetDataByMno(dcMno)
            If dtU.Count = 1 Then
                ' Runs only while drIchi has no king number.
                If drIchi.Isking_numNull OrElse drIchi.king_num = 0 Then
                    dt = adpR_thed.GetDataByKey(dtU(0).c_king)
                    If dt.Count = 1 Then
                        dr = dt(0)
                        ' A T_urihed row that already holds mani_number or key_num is left alone,
                        ' but drIchi still takes c_king and the pending row is removed.
                        If dr.Ismani_numberNull OrElse dr.mani_number = 0 Then
                            If dr.Iskey_numNull OrElse dr.key_num = 0 Then
                                dr.mani_number = dcMno
                                dr.key_num = drIchi.key_num
                                adpR_thed.Update(dr)
                            End If
                        End If
                    End If
                    drIchi.king_num = dtU(0).c_king
                    dtU(0).Delete()
                    adpU.Update(dtU)
                    bRet = True
                End If
            End If
            If bRet = False Then
                ' Unlike SetShiroNoEx_, a leftover Scale_mani row is deleted here only if its
                ' c_king equals drIchi's king number.
                If dtU.Count = 1 AndAlso drIchi.king_num = dtU(0).c_king Then
                    dtU(0).Delete()
                    adpU.Update(dtU)
                End If
            End If
        End If

        If dt IsNot Nothing Then
            dt.Dispose()
        End If
        If dtU IsNot Nothing Then
            dtU.Dispose()
        End If
        adpR_thed.Dispose()

        Return bRet
    End Function
    Private Function IsUketukeVisible_() As Boolean
        ' Same ID rules as IsSmsidDone_ without the two named IDs; AspKbn 8 or 9 also allows the
        ' progress display.
        IsUketukeVisible_ = False

        '■開発環境
        If m_bEnv Then
            Return True
        End If
        '■サンプル
        Select Case m_cWeb.Get_RalbetoID
            Case Is >= 900000000
                Return True
            Case 987654321, 123456789, 111111111, 222222222, 333333333, 444444444 _
                , 555555555, 666666666, 777777777, 888888888, 999999999
                Return True
            Case Else
                '■サンプル
                Select Case m_cWeb.AspKbn
                    Case 8, 9
                        Return True
                    Case Else
                        Return False
                End Select
        End Select
    End Function
    Private Function IsCmbUpdate_() As Boolean
        IsCmbUpdate_ = False
        ' Only value 1 returns True; 2, 3 and anything else return False.
        Select Case CInt(cmbUpdate.SelectedItem.Value)
            Case 1
                Return True
            Case 2, 3
                Return False
            Case Else
                Return False
        End Select
    End Function
    Private Function GetUrl_() As String
        GetUrl_ = ""
        ' Maps the same m_iWeb codes as PrintUke_; any other value returns the empty string set
        ' above.
        Select Case m_iWeb
            Case 1
                Return WEBDOWN_QRCODE
            Case 8
                Return WEBDOWN_QRCODE_DEVP
            Case 9
                Return WEBDOWN_QRCODE_DEMO
        End Select
    End Function

    ''' <summary>
    ''' お客さん独自仕様
    ''' </summary>
    Private Function UserOriginal_(ByRef drIchi As dsAspData.msdataRow) As Boolean
        UserOriginal_ = False
        ' m_iEvveno must have been set by SetShiroNo_ or SetShiroNoEx_ for the same manifest. At
        ' 0 the pattern is left unchanged.
        If m_cWeb.Get_RalbetoID = WEBDOWN_EVVENO OrElse CSmsdb.IsRalbetoCode(14, 6) Then
            If m_iEvveno > 0 Then
                ' GetScaleNoPattern derives drIchi's dai_himo_pattern from the stored shiro
                ' number.
                drIchi.dai_himo_pattern = GetDataKing.GetScaleNoPattern(m_iEvveno)
            End If
        End If
    End Function

    Private Sub doSetProgressBar_()
        ' Places the bar 3 pixels inside the grid's bottom edge, above the horizontal scroll bar,
        ' and inset 3 pixels on each side. The label takes the same bounds so it covers the bar.
        pgbMani.Top = dgvManiR18.Top + dgvManiR18.Height - 3 - pgbMani.Height - SystemInformation.HorizontalScrollBarHeight
        pgbMani.Left = dgvManiR18.Left + 3
        pgbMani.Width = dgvManiR18.Width - 6
        lblProgress.Top = pgbMani.Top
        lblProgress.Left = pgbMani.Left
        lblProgress.Width = pgbMani.Width
        lblProgress.Height = pgbMani.Height
    End Sub
    ''' <summary>
    ''' 表示フラグに関わらず表示
    ''' </summary>
    Private Sub doProgressStyle_(ByVal oStyle As ProgressBarStyle, iMax As Integer)
        ' doTimerStop_ runs first, so the timer, the label and the old bar state are reset even
        ' when the display is not allowed.
        doTimerStop_()
        If IsUketukeVisible_() Then
            pgbMani.Style = oStyle
            pgbMani.Maximum = iMax
            pgbMani.Value = 0
            ' Inside this branch IsUketukeVisible_ is True, so the bar is made visible.
            pgbMani.Visible = IsUketukeVisible_()
            pgbMani.BringToFront()
        End If
    End Sub
    Private Sub doProgressBar_()
        If IsUketukeVisible_() Then
            Dim sResult As String
            ' The POST body carries the ID and this PC's name, e.g. "ralbeto_id=200000153&pc="
            ' followed by the machine name.
            Dim sPostData As String = "ralbeto_id=" & m_cWeb.Get_RalbetoID.ToString _
                                       & "&pc=" & My.Computer.Name
            Dim sAfter As String
            Dim sAfterPhpUrl As String
            Dim sLastPhpUrl As String = ""

            sAfterPhpUrl = m_cWeb.GetAspServer & "/progress.php"
            sAfter = sAfterPhpUrl.Replace("https://www3.", "https://www.")

            ' DirectPhpOpen returns the reply through sLastPhpUrl; a failed call becomes "-1" so
            ' that it falls to Case Else.
            If m_cWeb.DirectPhpOpen(sAfter, sPostData, sLastPhpUrl) = False Then
                sResult = "-1"
            Else
                sResult = sLastPhpUrl
            End If

            lblProgress.BringToFront()
            lblProgress.Visible = True
            ' CInt needs a numeric reply. Values 0 to 3 are progress states, and anything else,
            ' including -1, resets the bar, brings the grid forward and sets SetDownCancel.
            Select Case CInt(sResult)
                Case 0
                    lblProgress.Text = "ＪＷＮＥＴ　接続待ち"
                Case 1
                    lblProgress.Text = "ＪＷＮＥＴ　接続中"
                Case 2
                    lblProgress.Text = "ＪＷＮＥＴ　受信中"
                Case 3
                    lblProgress.Text = "まもなく通信が終了します"
                Case Else
                    doProgressStyle_(ProgressBarStyle.Blocks, 0)
                    dgvManiR18.BringToFront()
                    m_cWeb.SetDownCancel = True
            End Select
            ' DoEvents processes pending window messages, so the new label text is painted at
            ' once.
            Application.DoEvents()
        End If
    End Sub
    Private Sub doProgressValue_()
        If IsUketukeVisible_() Then
            ' Maximum comes from doProgressStyle_. A ProgressBar throws
            ' ArgumentOutOfRangeException if Value goes past Maximum, so calls here must not
            ' outnumber it.
            pgbMani.Value += 1
        End If
    End Sub
    Private Sub doTimerStop_()
        ' Returns the bar to a hidden, empty Blocks state. Maximum drops to 0 before Value; a
        ' ProgressBar lowers Value along with Maximum, so this order does not throw.
        Timer1.Enabled = False
        lblProgress.Visible = False
        pgbMani.Visible = False
        pgbMani.Maximum = 0
        pgbMani.Value = 0
        pgbMani.Style = ProgressBarStyle.Blocks
    End Sub
End Class
