''' <summary>
''' Copies a set of selected manifest rows into the upper grid, lists the records linked to the
''' current upper row in the lower grid, and sends final-disposal reports or cancellations for the
''' selected upper rows. Callers set SetWebKbn, SetUserID, SetPass and SetDataGrid before showing
''' the form. Load then creates the Cls_WebData object that the report path and FormClosed both use.
''' The report and cancel buttons share DoSaisyuHoukoku_. For each valid row it may update linked
''' records, queues one sy_yoyaku row through m_cWeb, and makes a single upload call at the end.
''' </summary>
Public Class frmHimoUp

    ''' <summary>
    ''' Both values are subtracted from the form size in Resize to size grpItiji, so an 800x600 form
    ''' gives a 763x336 group.
    ''' </summary>
    Private Const HIMOUP_WIDTH As Integer = 37
    Private Const HIMOUP_HEIGHT As Integer = 264

    ''' <summary>
    ''' These two flags are passed unchanged as the last two arguments of every Edi_UpDate call in
    ''' DoSaisyuHoukoku_.
    ''' </summary>
    Private Const HIMOUP_FINAL As Boolean = True
    Private Const HIMOUP_REMOVE As Boolean = False
    Private Const HIMOUP_MSG_TITLE As String = "ＡＳＰ最終処分報告"

    ''' <summary>
    ''' Passed to the Cls_WebData constructor in Load and to frmHimoFind, so it must be set before
    ''' the form loads.
    ''' </summary>
    Private m_iWeb As Integer = 0
    Private m_cWeb As Cls_WebData
    ''' <summary>
    ''' Kept between Find clicks so the same search form is reused, and disposed in FormClosed.
    ''' </summary>
    Private m_frmHimoFind As frmHimoFind = Nothing
    ''' <summary>
    ''' Source rows for DoManiFind_, which reads their cells by column position rather than by name.
    ''' </summary>
    Private m_dgvMani1 As DataGridViewSelectedRowCollection = Nothing
    ''' <summary>
    ''' Key currently shown in the lower grid; DoNijiManiFind_ compares against it to skip reloading
    ''' the same key.
    ''' </summary>
    Private m_iKey As Integer = 0
    ''' <summary>
    ''' Read once when the form is constructed and compared in DoSaisyuHoukoku_ to decide whether
    ''' msdata is updated directly.
    ''' </summary>
    Private m_sEnv As String = CSmsdb.GetEnvironmentVariable("RALBETO_USER")

    Private m_iUser As Integer = 0
    Private m_sPass As String = ""

    Public WriteOnly Property SetWebKbn() As Integer
        Set(ByVal value As Integer)
            m_iWeb = value
        End Set
    End Property
    ''' <summary>
    ''' Besides storing the ID for frmHimoFind, this also writes it to My.Settings.UserID.
    ''' </summary>
    Public WriteOnly Property SetUserID() As Integer
        Set(ByVal value As Integer)
            My.Settings.UserID = value
            m_iUser = value
        End Set
    End Property

    Public WriteOnly Property SetPass() As String
        Set(ByVal value As String)
            m_sPass = value
        End Set
    End Property

    Public WriteOnly Property SetDataGrid() As DataGridViewSelectedRowCollection
        Set(value As DataGridViewSelectedRowCollection)
            m_dgvMani1 = value
        End Set
    End Property

    ''' <summary>
    ''' Disposes the search form if it is still alive, saves the window position through CFormPosEx,
    ''' and then disposes the web object created in Load.
    ''' </summary>
    Private Sub frmHimoUp_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        If m_frmHimoFind IsNot Nothing Then
            If m_frmHimoFind.IsDisposed = False Then
                m_frmHimoFind.Dispose()
            End If
        End If

        Dim os As New CFormPosEx

        os.Save(Me)
        m_cWeb.Dispose()
        Me.Dispose()
    End Sub

    Private Sub frmHimoUp_Load(sender As Object, e As System.EventArgs) Handles Me.Load


        ' The web object is created here, so it does not exist until Load has run.
        m_cWeb = New Cls_WebData(m_iWeb)
        Me.Text = Me.Text & CWebUtl.SystemTitle(m_cWeb.AspKbn)

        Dim os As New CFormPosEx

        ' Restores the saved position, and centres the window when no position could be restored.
        If os.Move(Me) = False Then
            os.CenterWindow(Me)
        End If

    End Sub

    ''' <summary>
    ''' The upper group tracks the form size, the upper grid fills that group inside both margins,
    ''' and the lower group is kept directly below the upper one at the same width.
    ''' </summary>
    Private Sub frmHimoUp_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize

        grpItiji.Width = Me.Size.Width - HIMOUP_WIDTH
        grpItiji.Height = Me.Size.Height - HIMOUP_HEIGHT

        dgvMani1.Width = grpItiji.Width - dgvMani1.Margin.Left - dgvMani1.Margin.Right - grpItiji.Margin.Left
        dgvMani1.Height = grpItiji.Height - dgvMani1.Top - dgvMani1.Margin.Bottom - grpItiji.Margin.Top

        grpNiji.Top = grpItiji.Location.Y + grpItiji.Size.Height + grpNiji.Margin.Top
        grpNiji.Width = grpItiji.Width

    End Sub

    ''' <summary>
    ''' A new search form is created only when none exists or the last one was disposed.
    ''' </summary>
    Private Sub btnFind_Click(sender As System.Object, e As System.EventArgs) Handles btnFind.Click

        'ＭＡＮＩＦＥＳＴの絞込み
        If m_frmHimoFind Is Nothing OrElse m_frmHimoFind.IsDisposed Then
            m_frmHimoFind = New frmHimoFind()
        End If

        m_frmHimoFind.SetWebKbn = m_iWeb
        m_frmHimoFind.SetUserID = m_iUser
        m_frmHimoFind.SetPass = m_sPass
        ' ShowDialog blocks until the search form closes, and DoManiFind_ then runs whatever the
        ' dialog result was.
        m_frmHimoFind.ShowDialog(Me)

        DoManiFind_()
    End Sub

    Private Sub btnReport_Click(sender As System.Object, e As System.EventArgs) Handles btnReport.Click

        ' "2000" selects the report path, which also updates the linked records before queuing.
        DoSaisyuHoukoku_("2000")

    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click

        ' "2100" selects the cancellation path, which only queues reservations and does not touch
        ' the linked records.
        DoSaisyuHoukoku_("2100")

    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub dgvMani1_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvMani1.CellContentClick

    End Sub

    ''' <summary>
    ''' Reads key_num1 of the current row; a missing, unparsable or zero key leaves the lower grid
    ''' unchanged.
    ''' </summary>
    Private Sub dgvMani1_SelectionChanged(sender As Object, e As System.EventArgs) Handles dgvMani1.SelectionChanged

        Dim dgv As DataGridView = CType(sender, DataGridView)
        Dim iKey As Integer = 0

        If dgv.Rows.Count > 0 Then
            If dgv.Item("key_num1", dgv.CurrentRow.Index).Value IsNot Nothing Then
                Integer.TryParse(dgv.Item("key_num1", dgv.CurrentRow.Index).Value.ToString, iKey)
            End If
        End If

        If iKey <> 0 Then
            DoNijiManiFind_(iKey)
        End If

    End Sub

    ''' <summary>
    ''' マニフェスト検索
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DoManiFind_()

        ' Does nothing until SetDataGrid has supplied source rows.
        If m_dgvMani1 Is Nothing Then Exit Sub

        dgvMani1.Rows.Clear()

        Me.Cursor = Cursors.WaitCursor

        Dim dgv1 As DataGridViewRow = Nothing
        Dim dgv2 As DataGridViewRow = Nothing
        Dim i_key As Integer = 0


        ' Each source row becomes one upper-grid row. Most cells are copied by position, while the
        ' three com_number values and lock_kbn1 are fetched from CAsp.GetMsdata using the key and
        ' field indexes 11 to 14.
        For Each dgv1 In m_dgvMani1

            dgvMani1.Rows.Add()
            dgv2 = dgvMani1.Rows(dgvMani1.Rows.Count - 1)

            ' On a parse failure TryParse sets i_key to 0, so that row is filled and looked up
            ' with key 0.
            Integer.TryParse(dgv1.Cells(0).Value.ToString, i_key)

            dgv2.Cells("h_code1").Value = dgv1.Cells(10).Value
            dgv2.Cells("h_name1").Value = dgv1.Cells(11).Value
            dgv2.Cells("j_code1").Value = dgv1.Cells(12).Value
            dgv2.Cells("j_name1").Value = dgv1.Cells(13).Value
            dgv2.Cells("com_number11").Value = CAsp.GetMsdata(i_key, 11)
            dgv2.Cells("com_number21").Value = CAsp.GetMsdata(i_key, 12)
            dgv2.Cells("com_number31").Value = CAsp.GetMsdata(i_key, 13)
            dgv2.Cells("m_no1").Value = dgv1.Cells(2).Value
            dgv2.Cells("m_date1").Value = dgv1.Cells(1).Value
            dgv2.Cells("s_date1").Value = dgv1.Cells(23).Value
            dgv2.Cells("ss_date1").Value = dgv1.Cells(24).Value
            dgv2.Cells("kind_code1").Value = dgv1.Cells(4).Value
            dgv2.Cells("name_code1").Value = dgv1.Cells(5).Value
            dgv2.Cells("name_name1").Value = dgv1.Cells(6).Value
            dgv2.Cells("quant1").Value = dgv1.Cells(7).Value
            dgv2.Cells("un_code1").Value = dgv1.Cells(8).Value
            dgv2.Cells("un_name1").Value = dgv1.Cells(9).Value
            dgv2.Cells("co_code1").Value = dgv1.Cells(18).Value
            dgv2.Cells("sh_code1").Value = dgv1.Cells(20).Value
            dgv2.Cells("sh_name1").Value = dgv1.Cells(21).Value
            dgv2.Cells("t_code1").Value = dgv1.Cells(14).Value
            dgv2.Cells("t_name1").Value = dgv1.Cells(15).Value
            dgv2.Cells("t_date1").Value = dgv1.Cells(22).Value
            dgv2.Cells("lock_kbn1").Value = CAsp.GetMsdata(i_key, 14)
            dgv2.Cells("key_num1").Value = i_key
            dgv2.Cells("s_code1").Value = dgv1.Cells(16).Value


            ' Only the first added row loads the lower grid, so the lower grid starts out matching
            ' the first upper row.
            If dgvMani1.Rows.Count = 1 Then
                DoNijiManiFind_(i_key)
            End If

        Next

        If dgv2 IsNot Nothing Then
            dgv2.Dispose()
        End If

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' マニフェスト検索
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DoNijiManiFind_(iKey As Integer)

        Dim dgv As DataGridViewRow = Nothing
        Dim dt As dsAspData.COMP_DATADataTable = Nothing
        Dim dr As dsAspData.COMP_DATARow = Nothing
        Dim dt1 As dsAspData.msdataDataTable = Nothing
        Dim dr1 As dsAspData.msdataRow = Nothing


        ' Re-selecting the key already shown returns early and keeps the lower grid as it is.
        If m_iKey = iKey Then : Exit Sub : End If
        m_iKey = iKey

        dgvMani2.Rows.Clear()

        ' Each COMP_DATA row for the key is followed through KEY_NUM_S to its msdata rows, and
        ' each msdata row becomes one lower-grid row. For example, two linked rows with one msdata
        ' row each give two lower rows.
        Using ta As New dsAspDataTableAdapters.COMP_DATATableAdapter

            dt = ta.GetDataByKeyt(iKey)

            If dt.Count <> 0 Then

                Using ta1 As New dsAspDataTableAdapters.msdataTableAdapter

                    For Each dr In dt

                        dt1 = ta1.GetDataByKey(dr.KEY_NUM_S)

                        For Each dr1 In dt1

                            dgvMani2.Rows.Add()
                            dgv = dgvMani2.Rows(dgvMani2.Rows.Count - 1)

                            dgv.Cells("s_code2").Value = dr1.s_code
                            ' Display names are looked up through the CAsp helpers from the stored
                            ' codes, with the field index passed as the last argument.
                            dgv.Cells("s_name2").Value = CAsp.GetM05(dr1.s_code, 2)
                            dgv.Cells("sj_code2").Value = dr1.sj_code
                            dgv.Cells("sj_name2").Value = CAsp.GetM06(dr1.s_code, dr1.sj_code, 2)
                            dgv.Cells("com_number12").Value = dr1.com_number1
                            dgv.Cells("com_number22").Value = dr1.com_number2
                            dgv.Cells("com_number32").Value = dr1.com_number3
                            dgv.Cells("m_no2").Value = dr1.m_no
                            ' Typed dataset accessors throw on a null column, so each nullable
                            ' date is checked first and shown as an empty string when null.
                            If dr1.Ism_dateNull = False Then
                                dgv.Cells("m_date2").Value = dr1.m_date
                            Else
                                dgv.Cells("m_date2").Value = ""
                            End If

                            If dr1.Iss_dateNull = False Then
                                dgv.Cells("s_date2").Value = dr1.s_date
                            Else
                                dgv.Cells("s_date2").Value = ""
                            End If

                            If dr1.Isss_dateNull = False Then
                                dgv.Cells("ss_date2").Value = dr1.ss_date
                            Else
                                dgv.Cells("ss_date2").Value = ""
                            End If

                            dgv.Cells("kind_code2").Value = dr1.kind_code
                            dgv.Cells("kind_name2").Value = CAsp.GetM101(dr1.kind_code, 1)
                            dgv.Cells("name_code2").Value = dr1.name_code
                            dgv.Cells("name_name2").Value = CAsp.GetM102(dr1.kind_code, dr1.name_code, 1)
                            dgv.Cells("quant2").Value = dr1.quant
                            dgv.Cells("un_code2").Value = dr1.un_code
                            dgv.Cells("un_name2").Value = CAsp.GetM12(dr1.un_code, 1)
                            dgv.Cells("co_code2").Value = dr1.co_code1
                            dgv.Cells("sh_code2").Value = dr1.sh_code1
                            dgv.Cells("sh_name2").Value = CAsp.GetM131(dr1.co_code1, dr1.sh_code1, 1)
                            dgv.Cells("h_code2").Value = dr1.h_code
                            dgv.Cells("h_name2").Value = CAsp.GetM01(dr1.h_code, 2)
                            dgv.Cells("j_code2").Value = dr1.j_code
                            dgv.Cells("j_name2").Value = CAsp.GetM02(dr1.h_code, dr1.j_code, 2)
                            dgv.Cells("key_num2").Value = dr1.key_num
                            ' Records which COMP_DATA row linked this msdata row.
                            dgv.Cells("key_num_t2").Value = dr.KEY_NUM_T

                        Next dr1

                    Next dr

                End Using
            End If
        End Using

        If dgv IsNot Nothing Then
            dgv.Dispose()
        End If
        If dt1 IsNot Nothing Then
            dt1.Dispose()
        End If
        If dt IsNot Nothing Then
            dt.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' 最終処分報告
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DoSaisyuHoukoku_(sJwcode As String)

        ' Queues a final-disposal report ("2000") or cancellation ("2100") for every selected
        ' upper row that passes validation.
        Dim dgv As DataGridViewRow = Nothing
        Dim ta As New dsAspDataTableAdapters.COMP_DATATableAdapter
        Dim dt As dsAspData.COMP_DATADataTable = Nothing
        Dim dr As dsAspData.COMP_DATARow = Nothing
        Dim dt1 As New dsSanpaiWEB.sy_yoyakuDataTable
        Dim dr1 As dsSanpaiWEB.sy_yoyakuRow = Nothing
        Dim k As New dsAspDataTableAdapters.msdataTableAdapter
        Dim ds As dsAspData.msdataDataTable = Nothing
        Dim sqlCom As New dsSanpaiWEBTableAdapters.QueriesTableAdapterUpdateDB

        Dim i_key_num As Integer = 0
        Dim i_s_code As Integer = 0
        Dim iTotal As Integer = 0
        Dim i_web As Integer = m_iWeb
        Dim arKey As Integer() = Nothing
        Dim iKey As Integer() = Nothing
        Dim dcMno As Decimal = 0

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor


        ' Both arrays start as a single 0 element and grow by one slot through ReDim Preserve.
        ' arKey spans the whole call, so a linked KEY_NUM_S already flagged for an earlier row is
        ' not updated again; adding 57 turns {0} into {0,57}.
        ReDim arKey(0), iKey(0)

        'ＭＡＮＩＦＥＳＴ
        For Each dgv In dgvMani1.SelectedRows

            'マニフェスト番号
            If dgv.Cells("m_no1").Value Is Nothing OrElse CDec(dgv.Cells("m_no1").Value) = 0 Then
                MessageBox.Show("マニフェスト番号が未入力です。", HIMOUP_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Continue For
            End If

            'マニフェスト登録番号が未入力ですか？
            If Integer.TryParse(dgv.Cells("key_num1").Value.ToString, i_key_num) = False Then
                MessageBox.Show("マニフェスト登録番号が未入力です", HIMOUP_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Continue For
            End If
            'マニフェスト処分受託者が未入力ですか？
            If Integer.TryParse(dgv.Cells("s_code1").Value.ToString, i_s_code) = False Then
                MessageBox.Show("マニフェスト処分受託者が未入力です", HIMOUP_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Continue For
            End If

            'ひも付けレコードはありますか？
            dt = ta.GetDataByKeyt(i_key_num)
            If dt.Count = 0 Then
                MessageBox.Show("ひも付け登録されていません", HIMOUP_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Continue For
            End If

            dr = dt(0)
            'マニフェスト番号に数字以外が含まれていませんか？
            If Decimal.TryParse(dgv.Cells("m_no1").Value.ToString, dcMno) = False Then
                Continue For
            End If

            If sJwcode = "2000" Then
                'ひも付けレコードの更新
                m_cWeb.Edi_UpDate(dr, C_WEB.Web_UpDate.JWCODE, 2, HIMOUP_FINAL, HIMOUP_REMOVE)

                'ＭＡＮＩＦＥＳＴレコードの更新
                ds = k.GetDataByKey(dt(0).KEY_NUM_T)

                If ds.Count = 0 Then
                    Continue For
                Else
                    'ＭＡＮＩＦＥＳＴレコードの更新。完了フラグ。
                    m_cWeb.Edi_UpDate(ds(0), C_WEB.Web_UpDate.WF, 2, HIMOUP_FINAL, HIMOUP_REMOVE)

                    For Each dr2 As dsAspData.COMP_DATARow In dt
                        '二次マニフェストのひも付け最終処分終了報告実施済み。
                        If Array.IndexOf(arKey, dr2.KEY_NUM_S) = -1 Then

                            'ＭＡＮＩＦＥＳＴレコードの更新
                            ds = k.GetDataByKey(dr2.KEY_NUM_S)

                            If ds.Count = 0 Then
                                ' This Continue For only skips the current linked row; the
                                ' remaining links are still processed.
                                Continue For
                            End If

                            'ＭＡＮＩＦＥＳＴレコードの更新。完了フラグ。
                            m_cWeb.Edi_UpDate(ds(0), C_WEB.Web_UpDate.WF, 2, HIMOUP_FINAL, HIMOUP_REMOVE)

                            ReDim Preserve arKey(arKey.GetLength(0))
                            arKey(arKey.GetLength(0) - 1) = dr2.KEY_NUM_S
                        End If

                    Next dr2
                End If
            End If 'If sJwcode = "2000" Then

            If dcMno <> 0 Then
                '報告予約レコードの更新
                dr1 = dt1.Newsy_yoyakuRow
                dr1.yoyaku_id = 0
                dr1.ralbeto_id = m_cWeb.Get_RalbetoID
                dr1.key_num = dr.KEY_NUM_T
                dr1.jwnet_kbn = 3
                dr1.jwnet_code = sJwcode
                dr1.hts_code = i_s_code
                dr1.jwnet_complet = 0
                dr1.jwnet_mno = dcMno
                dr1.yoyaku_kbn = 0
                dr1.reserv_date = Now.Date
                dr1.Setjwnet_dateNull()
                dr1.jwnet_compkbn = 0
                dr1.u_date = Now
                dr1.notice = False
                dr1.kukan = 0
                ' The reservation is handed to m_cWeb with JWTBL and is sent later by Edi_UpLoad.
                m_cWeb.Edi_UpDate(dr1, C_WEB.Web_UpDate.JWTBL, 1, HIMOUP_FINAL, HIMOUP_REMOVE)

                ' The direct msdata update runs only when RALBETO_USER equals this value. A report
                ' sets the flag True and a cancellation sets it False.
                If m_sEnv = "QWERT" Then
                    Using ta2 As New dsSanpaiWEBTableAdapters.QueriesTableAdapterUpdateDB
                        Select Case sJwcode
                            Case "2000"
                                ta2.UpdateQueryMsdataFinal(True, dr.KEY_NUM_T)
                            Case "2100"
                                ta2.UpdateQueryMsdataFinal(False, dr.KEY_NUM_T)
                        End Select
                    End Using
                End If

                ReDim Preserve iKey(iKey.GetLength(0))
                iKey(iKey.GetLength(0) - 1) = dr.KEY_NUM_T


                ' Counts the queued reservations so the upload below runs once for the whole
                ' batch, and only if at least one row was queued.
                iTotal += 1

            End If 'If dcMno <> 0 Then

        Next dgv

        If iTotal > 0 Then
            m_cWeb.Edi_UpLoad()
            MessageBox.Show("送信予約しました。", HIMOUP_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        ' The cancellation path always shows this warning, even when nothing was queued, because
        ' the links themselves are left in place.
        If sJwcode = "2100" Then
            MessageBox.Show("ひも付け設定は解除していません。" & vbCrLf & _
                            "ひも付け設定を解除する必要がある場合は、" & vbCrLf & _
                            "ひも付けシステムより解除してください。", HIMOUP_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Warning)

        End If

        ' Releases the tables, adapters and last row used in the loop, and then restores the
        ' cursor.
        If dt1 IsNot Nothing Then
            dt1.Dispose()
        End If
        If dgv IsNot Nothing Then
            dgv.Dispose()
        End If
        If dt IsNot Nothing Then
            dt.Dispose()
        End If
        If ds IsNot Nothing Then
            ds.Dispose()
        End If

        ta.Dispose()
        k.Dispose()
        sqlCom.Dispose()

        System.Windows.Forms.Cursor.Current = Cursors.Default

    End Sub

End Class
