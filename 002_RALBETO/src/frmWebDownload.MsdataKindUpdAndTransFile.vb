' Updates the msdataKind rows for a collected manifest and drives the download of electronic
' manifests from JWNET, with helpers for unit conversion, detail-row lookup and search-option
' toggling. MsdataKindUpd_ works out a quantity and a valuables flag, then calls MsdataKindUpdRow_
' to fill row 1 and, when that flag is True, a second row. TransFile_ checks the input and the
' server's busy state, writes a transfer file, uploads it and reads the reply. On success it saves
' the search conditions under code 1001. Shared form fields carry state between calls: m_bMsg,
' m_bYuka and m_dcYuka between the update methods, and m_bRetry and m_bUp between downloads.
Option Explicit On

Imports System.IO
Imports GrapeCity.Win.Input

Partial Public Class frmWebDownload
    Inherits System.Windows.Forms.Form

#Region "定数定義"

    ''' <summary>
    ''' Path appended to the ASP server base in TransFile_ to ask how busy the server is and how
    ''' many items are still being sent.
    ''' </summary>
    Private Const WEBDOWN_UNICHECK As String = "/UnilinkCheck.php"

#End Region

#Region "構造体定義"

#End Region

#Region "クラス変数"

#End Region

    '-----------------------------------------------------------------------
    '回収マニフェストに基づいてmsdataKind更新
    '-----------------------------------------------------------------------
    '<!--
    '2014/02/06複数印刷対応
    '2014/08/20 複数印刷した場合
    '-->
    Private Sub MsdataKindUpd_(ByVal dr As dsAspData.msdataRow, ByVal sEdiNo As String,
                               ByRef sMsg As String, ByVal dtNow As Date)
        ' Used for the scalar quantity queries (row number, key) both before and after row 1 is
        ' saved. It is disposed by hand at the end, outside the Using block.
        Dim daUpd As New dsSanpaiWEBTableAdapters.QueriesTableAdapterUpdateDB 'ADD 2014/02/10

        Dim dtMdk As dsAspData.msdataKindDataTable = Nothing
        Dim drMdk As dsAspData.msdataKindRow = Nothing
        ' dcQuant is the quantity handed to MsdataKindUpdRow_. dcQuant2 is the quantity the scalar
        ' query returns for row 1 first, and later for row 2.
        Dim dcQuant As Decimal = 0,
            dcQuant2 As Decimal = 0
        ' Three states. Nothing makes MsdataKindUpdRow_ keep the existing yk_kbn, False clears it,
        ' and True marks row 1 as valuables and also starts the second-row block below.
        Dim bYk As Nullable(Of Boolean) = Nothing
        Dim bNew As Boolean = False

        'ADD 2014/02/10
        dcQuant2 = CType(daUpd.ScalarQueryMsdataKindQuant(1, dr.key_num), Decimal)
        'ADD 2014/02/10 END

        Using daMdk As New dsAspDataTableAdapters.msdataKindTableAdapter

            dtMdk = daMdk.GetDataByKeyNum(dr.key_num)
            ' With no rows a new detached row is built. With one row it is reused. With two or
            ' more, the first row is reused and is given only what row 1 does not already hold:
            ' dr.quant 10 with a stored row-1 quantity of 4 gives 6.
            Select Case dtMdk.Count
                Case 0
                    drMdk = dtMdk.NewmsdataKindRow
                    dcQuant = dr.quant
                    '2014/02/06複数印刷対応 START ------------------------------------------------------------------
                Case 1
                    drMdk = dtMdk.Item(0)
                    dcQuant = dr.quant
                Case Is >= 2
                    '2014/08/20 複数印刷した場合 START ----------------------------------------------------------------
                    m_bMsg = True
                    drMdk = dtMdk.Item(0)
                    dcQuant = dr.quant - dcQuant2
                    '2014/08/20 複数印刷した場合 END ------------------------------------------------------------------
            End Select
            '2014/02/06複数印刷対応 END --------------------------------------------------------------------------

            '直行・積替のmsdataKind更新
            If chkValuables.Checked = True Then
                ' When the valuables box is checked, row 1 takes the full quantity as
                ' non-valuables and m_bYuka is cleared, so no second row is written.
                bYk = False
                m_bYuka = False
                MsdataKindUpdRow_(dr, drMdk, 1, dcQuant, bYk, dtNow)
            Else
                ' For this EDI number row 1 is flagged True while the local bYk stays False, so
                ' the second-row block is skipped.
                If sEdiNo = "0000000" Then
                    bYk = False
                    MsdataKindUpdRow_(dr, drMdk, 1, dcQuant, True, dtNow)
                Else
                    If m_bYuka Then
                        ' Row 1 receives the valuables quantity m_dcYuka, and bYk True sends
                        ' control into the block that writes the remainder to row 2.
                        bYk = True
                        MsdataKindUpdRow_(dr, drMdk, 1, m_dcYuka, bYk, dtNow)
                    Else
                        ' A new row gets an explicit False; an existing row keeps bYk as Nothing
                        ' so its stored yk_kbn survives.
                        If dtMdk.Count = 0 Then
                            bYk = False
                        End If
                        MsdataKindUpdRow_(dr, drMdk, 1, dcQuant, bYk, dtNow)
                    End If
                End If
            End If

            ' A row made with NewmsdataKindRow is detached until it is added, and the adapter can
            ' only insert rows that belong to the table. Adding it here also raises dtMdk.Count to
            ' 1 for the checks below.
            If dtMdk.Count = 0 Then dtMdk.Rows.Add(drMdk)
            daMdk.Update(drMdk)

            'ADD 2014/02/10 START ------------------------------------------------------------------
            If bYk Then
                ' The remainder is dr.quant minus the stored row-2 quantity and the valuables
                ' part. Example: 10 - (0 + 3) = 7, which is positive with one row, so a new row 2
                ' is built holding 7.
                dcQuant2 = CType(daUpd.ScalarQueryMsdataKindQuant(2, dr.key_num), Decimal)
                dcQuant = dr.quant - (dcQuant2 + m_dcYuka)
                If dcQuant > 0 AndAlso dtMdk.Count = 1 Then
                    drMdk = dtMdk.NewmsdataKindRow
                    bNew = True
                Else
                    ' When nothing is left, the first row is rewritten with the full quantity and
                    ' yk False. Its row_num stays, because MsdataKindUpdRow_ sets row_num only
                    ' when it is null.
                    If dcQuant <= 0 Then
                        drMdk = dtMdk.Item(0)
                        dcQuant = dr.quant
                        bNew = False
                    Else
                        ' A positive remainder with two or more rows updates the existing second
                        ' row in place.
                        drMdk = dtMdk.Item(1)
                        bNew = False
                    End If
                End If

                MsdataKindUpdRow_(dr, drMdk, 2, dcQuant, False, dtNow)
                ' Only a newly built row is added; Update(dtMdk) then writes every changed row of
                ' the table.
                If bNew AndAlso dtMdk.Count = 1 Then dtMdk.Rows.Add(drMdk)
                daMdk.Update(dtMdk)
            End If
            'ADD 2014/02/10  END  ------------------------------------------------------------------

            '2014/08/20 複数印刷した場合 START -------------------------------------------------------------------------------
            If m_bMsg Then
                ' m_kbn 1, 2 and 3 each add a heading line. Any other value adds no heading, but
                ' the key number and m_no are still appended.
                Select Case dr.m_kbn
                    Case 1
                        sMsg += "変更されるマニフェストは（直行）" & vbCrLf
                    Case 2
                        sMsg += "変更されるマニフェストは（積替）" & vbCrLf
                    Case 3
                        sMsg += "変更されるマニフェストは（建設）" & vbCrLf
                End Select 'ADD 2014/02/10

                sMsg += "登録番号＝" & dr.key_num & vbCrLf
                sMsg += "交付番号＝" & dr.m_no & vbCrLf
            End If
            '2014/08/20 複数印刷した場合 END ---------------------------------------------------------------------------------

        End Using

        ' The table is created inside the Using block but disposed after it, so it outlives the
        ' adapter.
        If dtMdk IsNot Nothing Then dtMdk.Dispose()
        daUpd.Dispose()

    End Sub

    '-----------------------------------------------------------------------
    '回収マニフェストに基づいてmsdataKind設定
    '-----------------------------------------------------------------------
    Private Sub MsdataKindUpdRow_(ByVal dr As dsAspData.msdataRow, ByRef drMdk As dsAspData.msdataKindRow, ByVal iRow As Integer, ByVal dcQuant As Decimal, ByVal bYk As Nullable(Of Boolean), ByVal dtNow As Date)
        ' bName is set when the kind code is new or changes. Then name_code is overwritten from
        ' the manifest; otherwise it is filled only when null.
        Dim bName As Boolean = False

        drMdk.key_num = dr.key_num
        ' row_num is written only on rows that have none, so an existing row keeps its number
        ' whatever iRow is passed.
        If drMdk.Isrow_numNull Then drMdk.row_num = iRow

        If drMdk.Iskind_codeNull OrElse drMdk.kind_code <> dr.kind_code Then bName = True
        drMdk.kind_code = dr.kind_code

        ' m_kbn 1 and 2 map to 1 and 3 maps to 2. Other values leave m10_m_kbn unchanged, and it
        ' is then used in the lookup below.
        Select Case dr.m_kbn
            Case 1, 2
                drMdk.m10_m_kbn = 1
            Case 3
                drMdk.m10_m_kbn = 2
        End Select
        If drMdk.Ism10_mkind_codeNull Then drMdk.m10_mkind_code = 0
        ' The property is passed ByRef, so VB copies the result back after the call. When the text
        ' does not parse, TryParse yields 0 and 0 is written.
        Integer.TryParse(CAsp.GetM10(dr.kind_code, drMdk.m10_m_kbn, 2), drMdk.m10_mkind_code)
        drMdk.quant = dcQuant
        ' un_code is reset to 0 on every call, and the carrier and handler codes are taken from
        ' the manifest's first codes.
        drMdk.un_code = 0
        drMdk.co_code = dr.co_code1
        drMdk.sh_code = dr.sh_code1

        ' An explicit flag always wins; with Nothing, only a null yk_kbn is set to False.
        If bYk.HasValue Then
            drMdk.yk_kbn = bYk.Value
        Else
            If drMdk.Isyk_kbnNull Then drMdk.yk_kbn = False
        End If

        ' These defaults apply only to null columns, so values already stored on an existing row
        ' are preserved.
        If drMdk.Iss_codeNull Then drMdk.s_code = 0
        If drMdk.Issj_codeNull Then drMdk.sj_code = 0
        If drMdk.Iskind_codesNull Then drMdk.kind_codes = 0
        If drMdk.Issh_codesNull Then drMdk.sh_codes = 0
        If drMdk.Isco_codesNull Then drMdk.co_codes = 0
        If drMdk.Isss_valueNull Then drMdk.ss_value = 1

        ' Stamped on every call whether the row is new or existing.
        drMdk.RALBETO_ID = m_cWeb.Get_RalbetoID
        drMdk.WEB_KBN = 9

        If bName Then
            drMdk.name_code = dr.name_code
        Else
            If drMdk.Isname_codeNull Then drMdk.name_code = dr.name_code
        End If

        If drMdk.Isname_codesNull Then drMdk.name_codes = 0
        If drMdk.Isquant_rNull Then drMdk.quant_r = 0
        If drMdk.Isun_code_rNull Then drMdk.un_code_r = 0

        ' Audit fields take the caller's single timestamp, so rows 1 and 2 of one update share the
        ' same time.
        drMdk.u_date = dtNow                    ' 2015/12/04
        drMdk.u_tanto = My.Settings.UserID      ' 2015/12/04
    End Sub

    '-----------------------------------------------------------------------
    '回収マニフェスト有価品数量を返す
    '-----------------------------------------------------------------------
    Private Function ConvertYkQuant_(ByVal drMd As dsAspData.msdataRow, ByVal drUn As dsAspData.msdata_unRow) As Decimal
        ' Expresses t_yuka in the manifest's unit. With manifest unit 1 and valuables unit 2, 500
        ' becomes 0.5; the reverse pairing multiplies by 1000. Any other mismatch keeps the raw
        ' value and sets m_bMsg.
        Dim dcQuant As Decimal = 0

        If drMd.un_code = drUn.t_yuka_un_code Then
            dcQuant += drUn.t_yuka
        Else
            If drMd.un_code = 1 AndAlso drUn.t_yuka_un_code = 2 Then          'キロ→トン
                dcQuant += drUn.t_yuka / 1000
            Else
                If drMd.un_code = 2 AndAlso drUn.t_yuka_un_code = 1 Then     'トン→キロ
                    dcQuant += drUn.t_yuka * 1000
                Else
                    m_bMsg = True       'ADD 2014/08/20
                    dcQuant += drUn.t_yuka
                End If
            End If
        End If

        Return dcQuant
    End Function

    'コンプライアンス情報存在チェック
    Private Function DoHimoCheck_(ByVal ds As dsAspDataTableAdapters.COMP_DATATableAdapter, ByVal dt As dsAspData.COMP_DATADataTable, _
                                  ByVal iKey As Integer) As Boolean
        ' The fetched table is assigned to the ByVal parameter, so the caller's variable is not
        ' replaced. Only the Boolean reports whether any row exists for iKey.
        Dim bRet As Boolean = False

        dt = ds.GetDataByKeyt(iKey)
        If dt.Count = 0 Then
            bRet = False
        Else
            bRet = True
        End If

        Return bRet
    End Function

    '-----------------------------------------------------------------------
    '更新処理を行う
    ' Args : dr     ：更新対象
    '      : iUp    ：０・・・ Stateをそのままで更新フラグをたてる
    '               ：１・・・ Stateを更新して更新フラグをたてる
    '               ：２・・・ Stateをそのままで更新フラグをリセットする
    Private Sub SanpaiAspUpload_(ByVal dr As dsAspData.msdataRow, ByVal iUp As Integer)
        '2017/03/21 Edi_Update → Edi_ReUpdateに変更
        m_cWeb.Edi_ReUpdate(dr, msdataWeb.Detail.sanpai_asp, iUp, 1, True, False)
    End Sub

    '-----------------------------------------------------------------------
    '入力条件のオプション選択切替処理
    ' Args : 
    Private Sub ChangeOption_(ByVal oRbn As RadioButton)
        ' The radio button's name, lower-cased, picks the mode. Enabled inputs get a SteelBlue
        ' border and disabled ones DarkGray; an unknown name changes nothing.
        Select Case oRbn.Name.ToLower
            Case "rbnmdate"
                numMnos.Enabled = False
                numMnos.SingleBorderColor = Color.DarkGray
                numMnoe.Enabled = False
                numMnoe.SingleBorderColor = Color.DarkGray
                edtMnos.Enabled = False
                edtMnos.SingleBorderColor = Color.DarkGray
                dteMdates.Enabled = True
                dteMdates.SingleBorderColor = Color.SteelBlue
                dteMdatee.Enabled = True
                dteMdatee.SingleBorderColor = Color.SteelBlue
                cmbFindItem.Enabled = True
                cmbFindItem.SingleBorderColor = Color.SteelBlue

            Case "rbnmno"
                dteMdates.Enabled = False
                dteMdates.SingleBorderColor = Color.DarkGray
                dteMdatee.Enabled = False
                dteMdatee.SingleBorderColor = Color.DarkGray
                edtMnos.Enabled = False
                edtMnos.SingleBorderColor = Color.DarkGray
                cmbFindItem.Enabled = False
                cmbFindItem.SingleBorderColor = Color.DarkGray
                numMnos.Enabled = True
                numMnos.SingleBorderColor = Color.SteelBlue
                numMnoe.Enabled = True
                numMnoe.SingleBorderColor = Color.SteelBlue

            Case "rbnnumber"
                dteMdates.Enabled = False
                dteMdates.SingleBorderColor = Color.DarkGray
                dteMdatee.Enabled = False
                dteMdatee.SingleBorderColor = Color.DarkGray
                numMnos.Enabled = False
                numMnos.SingleBorderColor = Color.DarkGray
                numMnoe.Enabled = False
                numMnoe.SingleBorderColor = Color.DarkGray
                cmbFindItem.Enabled = False
                cmbFindItem.SingleBorderColor = Color.DarkGray
                edtMnos.Enabled = True
                edtMnos.SingleBorderColor = Color.SteelBlue

        End Select
    End Sub

    '-----------------------------------------------------------------------
    '交付データを取得するためのファイルを作成
    ' アップロードし、マニフェストの取得を試みる
    '-----------------------------------------------------------------------
    Private Sub TransFile_()
        Dim sCsv As String = ""
        Dim sDown As String = ""

        ' This flag blocks a second run while a download is in progress, since DoEvents below lets
        ' clicks through. Early returns before it is set leave it untouched. Once it is set, every
        ' exit passes through ExitProc, which resets it.
        If m_bRetry = True Then Return

        If DoInputCheck_() = False Then Return
        If Not m_cWeb.Maintenance() Then Return
        m_bRetry = True

        Dim sMsg As String = ""
        ' The confirmation text depends on m_bUp from the previous run, and on whether the last
        ' download date saved under 1001/1 (written near the end) is today.
        If m_bUp = False Then
            sMsg = "表示中のダウンロードデータは、イチローデータベースに取込みされていません。" & vbCrLf
            sMsg += "ダウンロードを実行すると、表示中のデータは失われます。" & vbCrLf
            sMsg += "よろしいですか？"

        Else
            'ADD 2016/04/20
            If CSmsdb.GetRalbetoCode(1001, 1, 1) = Now.ToString("yyyy/MM/dd") Then
                sMsg = "ＪＷＮＥＴより電子マニフェストの再取込を行います。" & vbCrLf
                sMsg += "再取込により、既存のマニフェストデータに上書きされます。ご注意下さい。" & vbCrLf
                sMsg += "よろしいですか？"
            Else
                sMsg = "ＪＷＮＥＴより電子マニフェスト取込を行います。" & vbCrLf
                sMsg += "よろしいですか？"
            End If

        End If

        'メンテナンス中かどうのかをチェック
        If MessageBox.Show(sMsg, WEBDOWN_MSG_TITLE, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            ' Jumping to ExitProc rather than returning resets m_bRetry; the file paths are still
            ' empty here, so nothing is deleted.
            GoTo ExitProc
        End If

        '今回接続できないデータがあるかをチェック
        Dim sMntReq As String = ""
        Dim sRetMnt_req As String = ""
        Dim asResMnt_req() As String = Nothing
        Dim iBusy As Integer = 0
        Dim iTransCnt As Integer = 0

        sMntReq = "ralbeto_id=" & m_cWeb.Get_RalbetoID() & "&busy=1"

        '接続できる場合はメンテナンス状態２、接続できない場合はメンテナンス状態１
        m_cWeb.DirectPhpOpen(m_cWeb.GetAspServer.Replace("https://www3.", "https://www.") + WEBDOWN_UNICHECK, sMntReq, sRetMnt_req)
        asResMnt_req = sRetMnt_req.Split(",")

        ' A reply with fewer than three fields skips the busy check; a busy level above 10 aborts
        ' the download.
        If asResMnt_req.GetLength(0) > 2 AndAlso Integer.TryParse(asResMnt_req(2), iBusy) AndAlso iBusy > 10 Then
            sMsg = "現在ＪＷＮＥＴと通信が込合っています。" & vbCrLf
            sMsg += "時間をおいてやり直してください。" & vbCrLf
            MessageBox.Show(sMsg, WEBDOWN_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Warning)

            '接続できない場合、処理を中止する
            GoTo ExitProc
        End If

        'JWNETに通信中のデータがある場合、処理行数を表示警告
        If Integer.TryParse(asResMnt_req(0), iTransCnt) AndAlso iTransCnt > 0 Then
            ' Any positive in-progress count asks for confirmation, with No as the default button.
            sMsg = "現在ＪＷＮＥＴと通信中のデータが存在します。" & vbCrLf
            sMsg &= "通信件数は " + asResMnt_req(0) + " 件です。" & vbCrLf
            sMsg &= "このままダウンロードを実行しますか？"
            If MessageBox.Show(sMsg, WEBDOWN_MSG_TITLE, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                GoTo ExitProc
            End If
        End If

        'ダウンロードのログを出し続ける。
        '定期アクセスを行い、
        Dim iRes As Integer = 0
        Dim iUp As Integer = 0
        Dim m_tagTrans As CWebUtl.JwnetTrans
        Dim m_tagD25() As CWebUtl.JwnetD25

        ' Timer1 keeps polling during the download only when IsUketukeVisible_ allows it.
        Timer1.Enabled = IsUketukeVisible_()
        'Enableが元々Falseであると、Enableを変更してもイベントが発生しないため、必ずリセットする。
        m_cWeb.SetDownCancel = False
        funcKey.KeySets(funcKey.ActiveKeySet).Item(10).Enabled = IsCmbUpdate_()
        ' With no update option selected, 1 is used.
        If cmbUpdate.SelectedIndex = -1 Then
            iUp = 1
        Else
            Integer.TryParse(CType(cmbUpdate.SelectedItem, GrapeCity.Win.Input.ListItemBase).Value.ToString, iUp)
        End If

        Application.DoEvents()
        Me.Cursor = Cursors.WaitCursor

        ' データグリッドの表示クリア
        '------------------------------------------------------------------------------------
        DataTableClear_()
        ' Results, the count and the action buttons are cleared and disabled until the reply is
        ' read, so stale data cannot be printed.
        ClearDataGridView_(0)
        numManiCnt.Value = 0

        btnPrint.Enabled = False
        btnUke.Enabled = False
        btnFind.Enabled = False

        funcKey.Enabled = False
        m_tagPara.Init()
        Application.DoEvents()

        dgvManiR18.BringToFront()

        '通信ログファイルの生成
        sCsv = m_cWeb.GetUpFile
        ' The download file path is derived from the upload file, and both are deleted at
        ' ExitProc.
        sDown = m_cWeb.GetDwFile(sCsv)

        ' m_iAsp selects which lookup resolves the EDI code and password from the selected item.
        Select Case m_iAsp
            Case 1
                m_tagTrans.sEdi = CAsp.GetEdiCode(CType(cmbEdiCode.SelectedItem, ListItemBase).Value.ToString, 1)
                m_tagTrans.sPas = CAsp.GetEdiCode(CType(cmbEdiCode.SelectedItem, ListItemBase).Value.ToString, 2)
            Case 2
                m_tagTrans.sEdi = CAsp.GetEdiCodeEx(CType(cmbEdiCode.SelectedItem, ListItemBase).Value.ToString, 1)
                m_tagTrans.sPas = CAsp.GetEdiCodeEx(CType(cmbEdiCode.SelectedItem, ListItemBase).Value.ToString, 2)
        End Select
        m_sEdi = m_tagTrans.sEdi

        '取得情報の設定
        If rbnMdate.Checked = True Then
            ' The date search sends D34/3201 with the chosen date column and date range, and the
            ' update option goes in iCsv06.
            m_tagTrans.sLno = "D34"
            m_tagTrans.sFno = "3201"
            m_tagTrans.iComp = CInt(CType(cmbFindItem.SelectedItem, ListItemBase).Value)
            m_tagTrans.sFrom = dteMdates.Value.ToString("yyyyMMdd")
            m_tagTrans.sTo = dteMdatee.Value.ToString("yyyyMMdd")
            m_tagTrans.iCsv06 = iUp                     'CmbUpdate
            m_tagTrans.iCsv07 = 1                       'Stateが確定又は最終最終に引戻された物
            m_tagTrans.iCsv08 = -1                      'CsvUpdateは無制限
            m_tagTrans.iCsv09 = 1
            m_tagTrans.iCsv10 = 1
            m_tagTrans.iCsv11 = 1
            m_tagTrans.iCsv12 = 1
            m_tagTrans.iCsv13 = 1
            m_tagTrans.iCsv14 = 1
            m_tagTrans.iCsv15 = 1
            m_tagTrans.iCsv16 = 1
            m_tagTrans.iCsv17 = 1
            m_tagTrans.iCsv18 = 1
        Else
            ' The number search sends D33/3101 with the numeric range, and the update option goes
            ' in iCsv15 instead.
            m_tagTrans.sLno = "D33"
            m_tagTrans.sFno = "3101"
            m_tagTrans.iComp = 2
            m_tagTrans.sFrom = Convert.ToString(numMnos.Value)
            m_tagTrans.sTo = Convert.ToString(numMnoe.Value)
            m_tagTrans.iCsv06 = 1
            m_tagTrans.iCsv07 = 1
            m_tagTrans.iCsv08 = 1
            m_tagTrans.iCsv09 = 1
            m_tagTrans.iCsv10 = 1
            m_tagTrans.iCsv11 = 1
            m_tagTrans.iCsv12 = 1
            m_tagTrans.iCsv13 = 1
            m_tagTrans.iCsv14 = 1
            m_tagTrans.iCsv15 = iUp     'CmbUpdate
            m_tagTrans.iCsv16 = 0       'Stateが確定又は最終最終に引戻された物
            m_tagTrans.iCsv17 = 0       'CsvUpdateは無制限
            m_tagTrans.iCsv18 = 1
            If rbnNumber.Checked = True Then
                Dim iCur As Integer = 0
                ' For a free-text list, each comma-separated entry is cleaned and appended as one
                ' D25 record: "123, 456" gives two records. The range is then cleared and iCsv17
                ' carries the record count.
                Dim sNos() As String = edtMnos.Text.Split(",")
                For Each sNo As String In sNos
                    sNo = CCode.CutCrLf(sNo)
                    sNo = sNo.Trim
                    'パラメータ開放
                    If m_tagD25 Is Nothing Then
                        ReDim m_tagD25(0)
                    Else
                        ' Each pass grows the array by one and keeps the earlier records.
                        ReDim Preserve m_tagD25(m_tagD25.GetLength(0))
                    End If

                    iCur = m_tagD25.GetLength(0) - 1
                    m_tagD25(iCur).sLno = "D25"                         '機能番号
                    m_tagD25(iCur).sFno = "3101"                        '業務処理分類
                    m_tagD25(iCur).sMani = sNo                          'マニフェスト番号リスト
                Next

                m_tagTrans.iComp = 1
                m_tagTrans.sFrom = ""
                m_tagTrans.sTo = ""
                m_tagTrans.iCsv17 = m_tagD25.GetLength(0)
            End If
        End If

        'トランファイルの生成
        If m_cWeb.WriteJwnetTrans(sCsv, m_tagTrans, m_tagD25) = False Then
            ' When the transfer file cannot be written the polling timer is stopped before
            ' leaving.
            doTimerStop_()
            GoTo ExitProc
        End If

        'メンテナンスコードが正しいかをまず判定
        If m_cWeb.Edi_UploadEx(sCsv, sDown, True, True) = False Then
            ' A failed upload is reported as a possible duplicate call, and the timer is stopped.
            sMsg = "ダウンロード処理を中断しました。" & vbCrLf & vbCrLf
            sMsg += "重複呼出しの可能性があります。" & vbCrLf
            sMsg += "時間をあけてやり直してください。"
            MessageBox.Show(sMsg, WEBDOWN_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

            doTimerStop_()
            GoTo ExitProc
        End If

        ' ReadJwnetFile_ fills the result tables, iRes (the overflow count) and sMsg. On success
        ' the grid is built from m_dtR18 before choosing the message.
        If ReadJwnetFile_(sDown, iRes, sMsg) = True Then 'Add 20140527
            SetManiR18_(True)
            numManiCnt.Value = m_dtR18.Count
            If iRes > 0 Then
                sMsg = "ダウンロードできましたが" & vbCrLf
                sMsg += "一度に取込めるマニフェスト枚数を超過しました。" & vbCrLf
                sMsg += "超過枚数：" & iRes.ToString & vbCrLf
                sMsg += "データダウンロード条件の範囲を狭めて、数回に分けて取得してください。"
                '20170126
            ElseIf m_dtE01.Select("ErrCode = 'EB50005'").GetLength(0) > 0 Then
                ' This message is shown when error table m_dtE01 holds code EB50005.
                sMsg = "該当マニフェストは存在しませんでした。"
            Else
                sMsg = "ダウンロードできました。"
            End If

        Else

            ' An empty sMsg gets a generic failure message and an offer to open a local error-code
            ' PDF if the file exists. A message returned by the reader is shown as a warning
            ' instead.
            If sMsg = "" Then
                numManiCnt.Value = 0
                'ADD 2015/12/15 START ------------------------------------------------------------------

                sMsg = "ダウンロードができませんでした。"
                MessageBox.Show(sMsg, WEBDOWN_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)
                sMsg = "エラーコードファイル（ＰＤＦ形式）を開きますか？"
                If MessageBox.Show(sMsg, WEBDOWN_MSG_TITLE, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    If System.IO.File.Exists("C:\Soft\RALBETO\Dat\Web\ErrorCode\ErrorCode.pdf") Then
                        System.Diagnostics.Process.Start("C:\Soft\RALBETO\Dat\Web\ErrorCode\ErrorCode.pdf")
                    End If
                End If
                'ADD 2015/12/15 E N D ------------------------------------------------------------------
            Else
                MessageBox.Show(sMsg, WEBDOWN_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

            GoTo ExitProc
        End If

        '//////////////////////////////////////////////////////////////////////

        If cmbUpdate.SelectedIndex > -1 AndAlso CInt(CType(cmbUpdate.SelectedItem, ListItemBase).Value) = 1 Then
            ' With update option 1, m_bUp is True only when nothing was downloaded. Otherwise it
            ' is always True. The next run reads it for its warning.
            m_bUp = (m_dtR18.Count = 0)
        Else
            m_bUp = True
        End If
        MessageBox.Show(sMsg, WEBDOWN_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)

        ' The conditions are saved under code 1001. Subkey 1 holds today's date, read at the next
        ' start, and subkey 2 holds the mode as 1, 2 or 3, with 0 when none is checked.
        CSmsdb.SetRalbetoCode(1001, 1, Now.ToString("yyyy/MM/dd"), Now.ToString, My.Settings.UserID, "===　最終ダウンロード時刻　===")
        CSmsdb.SetRalbetoCode(1001, 2, If(rbnMdate.Checked, "1", If(rbnMno.Checked, "2", If(rbnNumber.Checked, "3", "0"))), "", My.Settings.UserID, "===　抽出条件設定　===")
        ' A number search may leave the dates empty: they are then saved as "" (Init_ reads that as no date).
        CSmsdb.SetRalbetoCode(1001, 3, If(dteMdates.Value Is Nothing, "", dteMdates.Value.ToString("yyyyMMdd")), If(dteMdatee.Value Is Nothing, "", dteMdatee.Value.ToString("yyyyMMdd")), My.Settings.UserID, "===　抽出日条件　===")
        CSmsdb.SetRalbetoCode(1001, 4, CType(cmbFindItem.SelectedItem, ListItemBase).Value.ToString, "", My.Settings.UserID, "===　抽出日条件項目　===")

        CSmsdb.SetRalbetoCode(1001, 5, Convert.ToString(numMnos.Value), Convert.ToString(numMnoe.Value), My.Settings.UserID, "===　マニフェスト番号条件　===")
        CSmsdb.SetRalbetoCode(1001, 9, CType(cmbEdiCode.SelectedItem, ListItemBase).Value.ToString, edtEdiName.Text, My.Settings.UserID, "===　ダウンロード事業者　===")

        ' Index 0 of the auto-judgement combo is saved as "0".
        If cmbAutoSh.SelectedIndex > 0 Then
            CSmsdb.SetRalbetoCode(1001, 17, CType(cmbAutoSh.SelectedItem, ListItemBase).Value.ToString, "", My.Settings.UserID, "===　処分方法 未入力時 自動判定　===")
        Else
            CSmsdb.SetRalbetoCode(1001, 17, "0", "", My.Settings.UserID, "===　処分方法 未入力時 自動判定　===")
        End If

        ' A list longer than 100 characters is split across the two fields: 150 characters become
        ' the first 100 and the remaining 50.
        If edtMnos.Text.Length > 100 Then
            CSmsdb.SetRalbetoCode(1001, 19, CCode.CutCrLf(edtMnos.Text.Substring(0, 100)), CCode.CutCrLf(edtMnos.Text.Substring(100)), My.Settings.UserID, "==== マニフェスト番号指定条件　===")
        Else
            CSmsdb.SetRalbetoCode(1001, 19, CCode.CutCrLf(edtMnos.Text), "", My.Settings.UserID, "==== マニフェスト番号指定条件　===")
        End If
        ' Print, receive and find are enabled only when at least one manifest was downloaded and
        ' none were left over.
        If Not numManiCnt.Value Is Nothing AndAlso CInt(numManiCnt.Value) > 0 AndAlso iRes = 0 Then
            btnPrint.Enabled = True
            btnUke.Enabled = IsUketukeVisible_()
            btnFind.Enabled = True
        Else
            btnPrint.Enabled = False
            btnUke.Enabled = False
            btnFind.Enabled = False
        End If

' Every path after m_bRetry is set ends here to restore the keys, clear the flag and remove the
' temporary files.
ExitProc:
        funcKey.Enabled = True

        '２度押しを無視するためチェック後フラグをセットする
        m_bRetry = False

        ' When control arrives before the paths are assigned they are empty, and File.Exists
        ' returns False, so nothing is deleted.
        If System.IO.File.Exists(sCsv) Then System.IO.File.Delete(sCsv)
        If System.IO.File.Exists(sDown) Then System.IO.File.Delete(sDown)

        Me.Cursor = Cursors.Default

    End Sub

End Class
