' Lets the operator pick one master or data table from a combo box, list its rows in a grid, and
' send the selected rows to the web side through one Cls_WebData instance. The number stored in
' the combo entry drives two parallel Select Case dispatches. DoFind_ calls a Read routine that
' binds a dsAspGrid table to dgvTable. DoUpload_ calls a Make routine that fetches each selected
' row again from dsAspData, using the key columns shown in the grid, and hands the record to
' m_cWeb. The Escape key sets a shared cancel flag that the row loops check after DoEvents, and an
' upload that is not cancelled ends with one Edi_UpLoad call. SetWebKbn must be set before the
' form loads, because Load builds the Cls_WebData from it.
Option Explicit On

Imports System.Data.SqlClient
Imports RALBETO.dsAspGridTableAdapters
Imports RALBETO.ClsMasterKey

Public Class frmWebUpload
    ''' <summary>
    ''' Shared text for every "nothing to do" case: no table chosen, no rows selected, a table
    ''' number with no Read or Make routine, and, with the number appended, a combo slot number that
    ''' SetCombo_ does not list.
    ''' </summary>
    Private Const WEBUPLOAD_MSG_NONE As String = "対象が存在しません"
    Private Const WEBUPLOAD_MSG_TITLE As String = "ＡＳＰアップロード"
    ''' <summary>
    ''' Width the grid gives up to the rest of the form in Resize; for example, a form 800 pixels
    ''' wide leaves dgvTable 763 wide.
    ''' </summary>
    Private Const WEBUPLOAD_WIDTH As Integer = 37
    ''' <summary>
    ''' Height reserved outside the grid in Resize; for example, a form 600 pixels high leaves
    ''' dgvTable 480 high.
    ''' </summary>
    Private Const WEBUPLOAD_HEIGHT As Integer = 120

    ''' <summary>
    ''' Web kind handed to the Cls_WebData constructor in Load; it is read only there, so it must be
    ''' set before the form first loads.
    ''' </summary>
    Private m_iWeb As Integer = 0
    ''' <summary>
    ''' Created in Load and disposed in FormClosed; the title lookup, the maintenance check, each
    ''' per-row hand-off and the final upload all go through this one instance.
    ''' </summary>
    Private m_cWeb As Cls_WebData = Nothing
    ''' <summary>
    ''' Cancel flag. Only the Escape handler sets it. DataGridAlign_ and each Make loop check it,
    ''' and it is cleared in Load, at the end of DoFind_, before the Make dispatch in DoUpload_, and
    ''' when DoUpload_ handles a cancel.
    ''' </summary>
    Private m_bEsc As Boolean = False

    Public WriteOnly Property SetWebKbn() As Integer
        Set(ByVal Value As Integer)
            ' Only stored; its one reader is Load, which passes it to the Cls_WebData constructor,
            ' so a value set after loading has no effect on this form instance.
            m_iWeb = Value
        End Set
    End Property
    Public WriteOnly Property SetUserID() As Integer
        Set(ByVal Value As Integer)
            ' Writes straight into application settings rather than a form field, so the value is
            ' what any later reader of My.Settings.UserID sees, not only this form.
            My.Settings.UserID = Value
        End Set
    End Property
    'フォームクローズ
    Private Sub frmAllUpload_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Window placement is handed to CFormPosEx before m_cWeb is released; Load calls Move on
        ' the same class and centres the window when that returns False.
        Dim cls As CFormPosEx = New CFormPosEx

        cls.Save(Me)
        ' m_cWeb is only created in Load, so this disposal relies on Load having run for this
        ' instance.
        m_cWeb.Dispose()
        Dispose()
    End Sub
    'キーイベント
    Private Sub frmWebUpload_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                ' Only records the request. The long loops notice it after their next DoEvents
                ' call, so a cancel takes effect between two rows, not partway through one.
                m_bEsc = True
        End Select
    End Sub
    'フォームロード
    Private Sub frmAllUpload_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cls As CFormPosEx = New CFormPosEx

        ' Must come before the title line, which asks this instance for its AspKbn, and before
        ' DoUpload_, which uses m_cWeb throughout.
        m_cWeb = New Cls_WebData(m_iWeb)
        Me.Text = Me.Text & CWebUtl.SystemTitle(m_cWeb.AspKbn)


        ' The combo is filled before the progress bar is reset and the cancel flag cleared; a slot
        ' number with no case raises its message box here, during Load.
        Call SetCombo_()
        Call SetProgress_()
        m_bEsc = False

        ' When CFormPosEx.Move reports False, the form is centred on screen instead.
        If cls.Move(Me) = False Then
            cls.CenterWindow(Me)
        End If
    End Sub
    'フォームリサイズ
    Private Sub frmWebUpload_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Grid size follows the form minus fixed margins; for example, an 800 x 600 form gives a
        ' 763 x 480 grid.
        dgvTable.Width = Me.Size.Width - WEBUPLOAD_WIDTH
        dgvTable.Height = Me.Size.Height - WEBUPLOAD_HEIGHT

        ' The progress bar sits one top margin below the grid's bottom edge, and both buttons
        ' share its top. For example, a grid at Y 40 that is 480 high, with a 3-pixel margin, puts
        ' all three at 523.
        pgbUpcnt.Top = dgvTable.Location.Y + dgvTable.Size.Height + pgbUpcnt.Margin.Top
        btnUpdate.Top = pgbUpcnt.Top
        btnClose.Top = pgbUpcnt.Top
    End Sub
    'コンボボックス選択変更
    Private Sub cmbTable_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTable.SelectedIndexChanged
        ' Changing the table empties the grid and resets progress. DoUpload_ then finds no
        ' selected rows and refuses to run until DoFind_ loads the newly chosen table, which keeps
        ' the Make routine chosen from the combo matched to the rows on screen.
        Call DoClearDataGrid_()
    End Sub
    '抽出処理
    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        ' DoFind_ runs on the UI thread with no DoEvents, so the wait cursor shows for the whole
        ' query and grid binding.
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Call DoFind_()
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    'アップロード処理
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        ' DoUpload_ pumps messages with DoEvents between rows, which is what lets Escape reach the
        ' KeyDown handler while this cursor is shown.
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Call DoUpload_()
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    '終了処理
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing raises FormClosed, which saves the placement and disposes m_cWeb.
        Me.Close()
    End Sub
    'コンボボックスの設定
    Private Sub SetCombo_()
        With cmbTable
            .Items.Clear()
            ' Slot 0 is a blank entry carrying 0. Choosing it passes the SelectedIndex checks and
            ' sends 0 to the dispatches in DoFind_ and DoUpload_, which show the "none" message
            ' unless some EndKey member equals 0.
            .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "", "", 0))
            ' Each number from 1 to 35 is matched against EndKey members, and a matching number
            ' becomes an entry built with that number. DoFind_ and DoUpload_ read the number back
            ' through the item's Value, so entries appear in ascending EndKey value, not in the
            ' order of the Case lines.
            For i As Integer = 1 To 35
                Select Case i
                    Case EndKey.M01           '01.排出事業者マスター
                        .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "排出事業者", "", i))
                    Case EndKey.M02           '02.排出事業場マスター
                        .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "排出事業場", "", i))
                    Case EndKey.M03           '03.運搬受託者マスター 
                        .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "運搬受託者", "", i))
                    Case EndKey.M04           '04.積替保管場所マスター
                        .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "積替保管場所", "", i))
                    Case EndKey.M05           '05.処分受託者マスター
                        .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "処分受託者", "", i))
                    Case EndKey.M06           '06.処分場マスター
                        .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "処分場", "", i))
                    Case EndKey.M03no         '03.運搬許可番号
                        .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "運搬許可番号", "", i))
                    Case EndKey.M06no         '06.処分許可番号
                        .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "処分許可番号", "", i))
                    Case EndKey.M10           '10.マニフェスト廃棄物種類マスター
                        .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "マニフェスト廃棄物種類", "", i))
                    Case EndKey.M101          '10.産業廃棄物種類マスター
                        .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "産業廃棄物種類", "", i))
                    Case EndKey.M102          '10.産業廃棄物名称マスター
                        .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "産業廃棄物名称", "", i))
                    Case EndKey.M11           '11.荷姿マスター
                        .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "荷姿", "", i))
                    Case EndKey.M12           '12.単位マスター
                        .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "単位", "", i))
                    Case EndKey.M13           '13.処理区分マスター
                        .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "処理区分", "", i))
                    Case EndKey.M131          '13.処理方法マスター
                        .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "処理方法", "", i))
                    Case EndKey.M14           '14.地区マスター
                        .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "地区", "", i))
                    Case EndKey.M17           '17.有害物質マスター
                        .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "有害物質", "", i))
                    Case EndKey.M19           '19.形状マスター
                        .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "形状", "", i))
                    Case EndKey.M_CAR         'M_CAR マスター
                        .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "車両", "", i))
                    Case EndKey.M_CARKIND     'M_CARKIND マスター
                        .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "車種", "", i))
                    Case EndKey.M_PERSON      'M_PERSON マスター
                        .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "運搬担当者", "", i))
                    Case EndKey.MSDATA      'MSDATA マスター
                        .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "マニフェスト", "", i))
                    Case EndKey.CN_KAISYA  '会社マスター
                        .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "会社", "", i))

                    Case EndKey.BSECTION  '部門マスター
                        .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "部門", "", i))
                    Case EndKey.BTANTO  '社員マスター
                        .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "社員", "", i))
                    Case EndKey.EDI_INFO  '通知
                        .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "お知らせ", "", i))
                    Case EndKey.COMPDATA  'ひも付け
                        .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "ひも付け", "", i))
                    Case EndKey.M01TANTO   '01.排出担当者
                        .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "排出担当者", "", i))
                    Case EndKey.M05TANTO   '05.処理担当者
                        .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "処分担当者", "", i))

                    ' Listed numbers add no entry and raise no message. Because Select Case takes
                    ' the first matching case, an EndKey member equal to one of these numbers
                    ' would still be caught by its own case above.
                    Case 5, 10, 25, 30, 31, 33, 36   '欠番
                    Case Else
                        ' Any other number in range gets no entry and interrupts loading with a
                        ' message that shows it as two digits; for example, 7 shows as 07.
                        MessageBox.Show(WEBUPLOAD_MSG_NONE & vbCrLf & i.ToString("00"), WEBUPLOAD_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                End Select
            Next

            ' DropDownList limits the choice to listed entries, so the selected item always
            ' carries one of the numbers added above.
            .DropDownStyle = ComboBoxStyle.DropDownList

        End With
    End Sub
    'プログレスバーのセット
    Private Sub SetProgress_()

        ' Maximum 0 with Value 0 shows an empty bar. Each Make routine later raises Maximum to the
        ' selected-row count before stepping Value, and DoUpload_ calls this again before and
        ' after each upload.
        pgbUpcnt.Minimum = 0
        pgbUpcnt.Maximum = 0
        pgbUpcnt.Value = 0

    End Sub
    '抽出処理
    Private Sub DoFind_()

        ' Only index -1, meaning nothing chosen yet, stops here; the blank slot at index 0 passes
        ' and goes to the Select below.
        If cmbTable.SelectedIndex < 0 Then
            MessageBox.Show(WEBUPLOAD_MSG_NONE, WEBUPLOAD_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Exit Sub
        End If

        ' The selected item's value is the EndKey number SetCombo_ built it with, and it is
        ' matched against the same members below.
        Dim tableNo As Integer = CInt(CType(cmbTable.SelectedItem, GrapeCity.Win.Input.ComboItem).Value)
        ' Hidden for every table except MSDATA, whose case shows it again after loading, so the
        ' box appears only while a manifest list is on screen.
        chkReserv.Visible = False

        Select Case tableNo
            Case EndKey.M01           '01.排出事業者マスター
                Call ReadM01_()
            Case EndKey.M02           '02.排出事業場マスター
                Call ReadM02_()
            Case EndKey.M03           '03.運搬受託者マスター
                Call ReadM03_()
            Case EndKey.M04           '04.積替保管場所マスター
                Call ReadM04_()
            Case EndKey.M05           '05.処分受託者マスター
                Call ReadM05_()
            Case EndKey.M06           '06.処分場マスター
                Call ReadM06_()
            Case EndKey.M03no         '03.運搬許可番号
                Call ReadM03no_()
            Case EndKey.M06no         '06.処分許可番号
                Call ReadM06no_()
            Case EndKey.M10           '10.マニフェスト廃棄物種類マスター
                Call ReadM10_()
            Case EndKey.M101          '10.産業廃棄物種類マスター
                Call ReadM101_()
            Case EndKey.M102          '10.産業廃棄物名称マスター
                Call ReadM102_()
            Case EndKey.M11           '11.荷姿マスター
                Call ReadM11_()
            Case EndKey.M12           '12.単位マスター
                Call ReadM12_()
            Case EndKey.M13           '13.処理区分マスター
                Call ReadM13_()
            Case EndKey.M131         '13.処理方法
                Call ReadM131_()
            Case EndKey.M14           '14.地区マスター
                Call ReadM14_()
            Case EndKey.M17           '17.有害物質マスター
                Call ReadM17_()
            Case EndKey.M19           '19.形状マスター
                Call ReadM19_()
            Case EndKey.M_CAR
                Call ReadMcar_()
            Case EndKey.M_CARKIND
                Call ReadMcarkind_()
            Case EndKey.M_PERSON
                Call ReadMperson_()
            Case EndKey.MSDATA
                Call ReadMsdata_()
                ' Shown only after the read succeeds. Its Checked state is read later by
                ' MakeMsdata_ to choose between Edi_UpDate and Edi_ReUpdate.
                chkReserv.Visible = True

            Case EndKey.CN_KAISYA
                Call ReadCnkaisya_()


            Case EndKey.BSECTION
                Call ReadBsec_()

            Case EndKey.BTANTO
                Call ReadBtanto_()

            Case EndKey.EDI_INFO
                Call ReadWebinfo_()

            Case EndKey.COMPDATA
                Call ReadCompdata_()

            Case EndKey.M01TANTO
                Call ReadM01tanto_()

            Case EndKey.M05TANTO
                Call ReadM05tanto_()

            Case Else
                ' Numbers without a Read routine leave the grid and its binding as they were.
                MessageBox.Show(WEBUPLOAD_MSG_NONE, WEBUPLOAD_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Exit Sub
        End Select

        ' Clears an Escape that cut DataGridAlign_ short, so it cannot count against a later
        ' operation; DoUpload_ also clears the flag before its own loops.
        If m_bEsc = True Then
            m_bEsc = False
        End If

    End Sub
    '01.排出事業者マスター
    Private Sub ReadM01_()
        ' Each Read routine follows one pattern: open the dsAspGrid adapter in a Using block, take
        ' its whole table with GetData, bind it to dgvTable, right-align the integer columns, then
        ' call Dispose on the table. The grid's column names come from this table, and the
        ' matching Make routine later reads them as lookup keys, here the single コード column.
        Dim tbl As dsAspGrid.m01DataTable = Nothing

        ' The adapter is disposed at End Using, after GetData has returned, so only the filled
        ' table outlives this block.
        Using ta As New m01TableAdapter
            tbl = ta.GetData()
        End Using
        dgvTable.DataSource = tbl
        ' Alignment must follow the DataSource assignment, because the columns it walks are the
        ' ones produced by that binding.
        Call DataGridAlign_()

        If Not (tbl Is Nothing) Then
            tbl.Dispose()
        End If
    End Sub
    '02.排出事業場マスター
    Private Sub ReadM02_()
        ' MakeM02_ reads both the 排出コード and コード columns of this grid to find each 排出事業場 record
        ' again.
        Dim tbl As dsAspGrid.m02DataTable = Nothing

        Using ta As New m02TableAdapter
            tbl = ta.GetData()
        End Using
        dgvTable.DataSource = tbl
        Call DataGridAlign_()

        If Not (tbl Is Nothing) Then
            tbl.Dispose()
        End If
    End Sub
    '03.運搬受託者マスター
    Private Sub ReadM03_()
        ' MakeM03_ finds each record again by the single コード column of these rows.
        Dim tbl As dsAspGrid.m03DataTable = Nothing

        Using ta As New m03TableAdapter
            tbl = ta.GetData()
        End Using
        dgvTable.DataSource = tbl
        Call DataGridAlign_()

        If Not (tbl Is Nothing) Then
            tbl.Dispose()
        End If
    End Sub
    '04.積替保管場所マスター
    Private Sub ReadM04_()
        ' MakeM04_ reads 運搬コード and converts コード with CInt, so the コード values here must be numeric.
        Dim tbl As dsAspGrid.m04DataTable = Nothing

        Using ta As New m04TableAdapter
            tbl = ta.GetData()
        End Using
        dgvTable.DataSource = tbl
        Call DataGridAlign_()

        If Not (tbl Is Nothing) Then
            tbl.Dispose()
        End If
    End Sub
    '05.処分受託者マスター
    Private Sub ReadM05_()
        ' MakeM05_ finds each record again by the single コード column of these rows.
        Dim tbl As dsAspGrid.m05DataTable = Nothing

        Using ta As New m05TableAdapter
            tbl = ta.GetData()
        End Using
        dgvTable.DataSource = tbl
        Call DataGridAlign_()

        If Not (tbl Is Nothing) Then
            tbl.Dispose()
        End If
    End Sub
    '06.処分場マスター
    Private Sub ReadM06_()
        ' Each row pairs 処分コード with コード, the two keys MakeM06_ passes to its lookup.
        Dim tbl As dsAspGrid.m06DataTable = Nothing

        Using ta As New m06TableAdapter
            tbl = ta.GetData()
        End Using
        dgvTable.DataSource = tbl
        Call DataGridAlign_()

        If Not (tbl Is Nothing) Then
            tbl.Dispose()
        End If
    End Sub
    '03.運搬許可番号
    Private Sub ReadM03no_()
        ' Each row's コード and 許可番号 together identify the permit-number record MakeM03no_ fetches.
        Dim tbl As dsAspGrid.m03noDataTable = Nothing

        Using ta As New m03noTableAdapter
            tbl = ta.GetData()
        End Using
        dgvTable.DataSource = tbl
        Call DataGridAlign_()

        If Not (tbl Is Nothing) Then
            tbl.Dispose()
        End If
    End Sub
    '06.処分許可番号
    Private Sub ReadM06no_()
        ' All three columns 処分コード, コード and 許可番号 must be present, because MakeM06no_ reads each of
        ' them.
        Dim tbl As dsAspGrid.m06noDataTable = Nothing

        Using ta As New m06noTableAdapter
            tbl = ta.GetData()
        End Using
        dgvTable.DataSource = tbl
        Call DataGridAlign_()

        If Not (tbl Is Nothing) Then
            tbl.Dispose()
        End If
    End Sub
    '10.マニフェスト廃棄物種類マスター
    Private Sub ReadM10_()
        ' MakeM10_ keys these rows by 区分 and マニ用種類 rather than by a コード column.
        Dim tbl As dsAspGrid.m10DataTable = Nothing

        Using ta As New m10TableAdapter
            tbl = ta.GetData()
        End Using
        dgvTable.DataSource = tbl
        Call DataGridAlign_()

        If Not (tbl Is Nothing) Then
            tbl.Dispose()
        End If
    End Sub
    '10.産業廃棄物種類マスター
    Private Sub ReadM101_()
        ' MakeM101_ finds each record again by the single コード column.
        Dim tbl As dsAspGrid.m101DataTable = Nothing

        Using ta As New m101TableAdapter
            tbl = ta.GetData()
        End Using
        dgvTable.DataSource = tbl
        Call DataGridAlign_()

        If Not (tbl Is Nothing) Then
            tbl.Dispose()
        End If
    End Sub
    '10.産業廃棄物名称マスター
    Private Sub ReadM102_()
        ' MakeM102_ needs both 種類コード and コード from these rows.
        Dim tbl As dsAspGrid.m102DataTable = Nothing

        Using ta As New m102TableAdapter
            tbl = ta.GetData()
        End Using
        dgvTable.DataSource = tbl
        Call DataGridAlign_()

        If Not (tbl Is Nothing) Then
            tbl.Dispose()
        End If
    End Sub
    '11.荷姿マスター
    Private Sub ReadM11_()
        ' MakeM11_ finds each record again by the single コード column.
        Dim tbl As dsAspGrid.m11DataTable = Nothing

        Using ta As New m11TableAdapter
            tbl = ta.GetData()
        End Using
        dgvTable.DataSource = tbl
        Call DataGridAlign_()

        If Not (tbl Is Nothing) Then
            tbl.Dispose()
        End If
    End Sub
    '12.単位マスター
    Private Sub ReadM12_()
        ' MakeM12_ finds each record again by the single コード column.
        Dim tbl As dsAspGrid.m12DataTable = Nothing

        Using ta As New m12TableAdapter
            tbl = ta.GetData()
        End Using
        dgvTable.DataSource = tbl
        Call DataGridAlign_()

        If Not (tbl Is Nothing) Then
            tbl.Dispose()
        End If
    End Sub
    '13.処理区分マスター
    Private Sub ReadM13_()
        ' MakeM13_ finds each record again by the single コード column.
        Dim tbl As dsAspGrid.m13DataTable = Nothing

        Using ta As New m13TableAdapter
            tbl = ta.GetData()
        End Using
        dgvTable.DataSource = tbl
        Call DataGridAlign_()

        If Not (tbl Is Nothing) Then
            tbl.Dispose()
        End If
    End Sub
    '13.処理方法マスター
    Private Sub ReadM131_()
        ' MakeM131_ needs both 処理コード and コード from these rows.
        Dim tbl As dsAspGrid.m131DataTable = Nothing

        Using ta As New m131TableAdapter
            tbl = ta.GetData()
        End Using
        dgvTable.DataSource = tbl
        Call DataGridAlign_()

        If Not (tbl Is Nothing) Then
            tbl.Dispose()
        End If
    End Sub
    '14.地区マスター
    Private Sub ReadM14_()
        ' MakeM14_ finds each record again by the single コード column.
        Dim tbl As dsAspGrid.m14DataTable = Nothing

        Using ta As New m14TableAdapter
            tbl = ta.GetData()
        End Using
        dgvTable.DataSource = tbl
        Call DataGridAlign_()

        If Not (tbl Is Nothing) Then
            tbl.Dispose()
        End If
    End Sub
    '17.有害物質マスター
    Private Sub ReadM17_()
        ' MakeM17_ finds each record again by the single コード column.
        Dim tbl As dsAspGrid.m17DataTable = Nothing

        Using ta As New m17TableAdapter
            tbl = ta.GetData()
        End Using
        dgvTable.DataSource = tbl
        Call DataGridAlign_()

        If Not (tbl Is Nothing) Then
            tbl.Dispose()
        End If
    End Sub
    '19.形状マスター
    Private Sub ReadM19_()
        ' MakeM19_ finds each record again by the single コード column.
        Dim tbl As dsAspGrid.m19DataTable = Nothing

        Using ta As New m19TableAdapter
            tbl = ta.GetData()
        End Using
        dgvTable.DataSource = tbl
        Call DataGridAlign_()

        If Not (tbl Is Nothing) Then
            tbl.Dispose()
        End If

    End Sub
    'ReadMcar_()
    Private Sub ReadMcar_()
        ' Vehicle rows; MakeMcar_ finds each record again by the コード column.
        Dim tbl As dsAspGrid.M_CarDataTable = Nothing

        Using ta As New M_CarTableAdapter
            tbl = ta.GetData()
        End Using
        dgvTable.DataSource = tbl
        Call DataGridAlign_()

        If Not (tbl Is Nothing) Then
            tbl.Dispose()
        End If

    End Sub

    'ReadMcarkind_()
    Private Sub ReadMcarkind_()
        ' Vehicle-kind rows; MakeMcarkind_ finds each record again by the コード column.
        Dim tbl As dsAspGrid.M_CarkindDataTable = Nothing

        Using ta As New M_CarkindTableAdapter
            tbl = ta.GetData()
        End Using
        dgvTable.DataSource = tbl
        Call DataGridAlign_()

        If Not (tbl Is Nothing) Then
            tbl.Dispose()
        End If
    End Sub

    'ReadMperson_()
    Private Sub ReadMperson_()
        ' Carrier staff rows; MakeMperson_ finds each record again by the コード column.
        Dim tbl As dsAspGrid.M_PersonDataTable = Nothing

        Using ta As New M_PersonTableAdapter
            tbl = ta.GetData()
        End Using
        dgvTable.DataSource = tbl
        Call DataGridAlign_()

        If Not (tbl Is Nothing) Then
            tbl.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other readers, this one fills the grid from GetDataByUpload rather than GetData.
    ''' MakeMsdata_ later keys each row by its 登録番号 column.
    ''' </summary>
    Private Sub ReadMsdata_()
        Dim tbl As dsAspGrid.msdataDataTable = Nothing

        Using ta As New msdataTableAdapter
            ' 3600 / 6 evaluates to 600. VB's / operator yields a Double, which is converted to
            ' the parameter type of SetCommandTimeOut; MakeMsdata_ sets the same value on its own
            ' adapter.
            ta.SetCommandTimeOut((3600 / 6))
            tbl = ta.GetDataByUpload()
        End Using
        dgvTable.DataSource = tbl
        Call DataGridAlign_()

        If Not (tbl Is Nothing) Then
            tbl.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' MakeCnkaisya_ reads the コード column of these rows but looks it up with GetDataByCnst, not
    ''' GetDataByKey.
    ''' </summary>
    Private Sub ReadCnkaisya_()
        Dim tbl As dsAspGrid.Cn_kaisyaDataTable = Nothing

        Using ta As New Cn_kaisyaTableAdapter
            tbl = ta.GetData()
        End Using
        dgvTable.DataSource = tbl
        Call DataGridAlign_()

        If Not (tbl Is Nothing) Then
            tbl.Dispose()
        End If
    End Sub


    '部門マスター
    Private Sub ReadBsec_()
        ' MakeBsec_ finds each department record again by the コード column.
        Dim tbl As dsAspGrid.BsecDataTable = Nothing

        Using ta As New BsecTableAdapter
            tbl = ta.GetData()
        End Using
        dgvTable.DataSource = tbl
        Call DataGridAlign_()

        If Not (tbl Is Nothing) Then
            tbl.Dispose()
        End If
    End Sub

    '社員マスター
    Private Sub ReadBtanto_()
        ' MakeBtanto_ finds each employee record again by the コード column.
        Dim tbl As dsAspGrid.BtantoDataTable = Nothing

        Using ta As New BtantoTableAdapter
            tbl = ta.GetData()
        End Using
        dgvTable.DataSource = tbl
        Call DataGridAlign_()

        If Not (tbl Is Nothing) Then
            tbl.Dispose()
        End If
    End Sub
    'お知らせデータ
    Private Sub ReadWebinfo_()
        ' MakeWebinfo_ finds each notice again by the コード column.
        Dim tbl As dsAspGrid.WEB_INFODataTable = Nothing

        Using ta As New WEB_INFOTableAdapter
            tbl = ta.GetData()
        End Using
        dgvTable.DataSource = tbl
        Call DataGridAlign_()

        If Not (tbl Is Nothing) Then
            tbl.Dispose()
        End If
    End Sub
    'ひも付けデータ
    Private Sub ReadCompdata_()
        ' MakeCompdata_ finds each link record again by the コード column.
        Dim tbl As dsAspGrid.COMP_DATADataTable = Nothing

        Using ta As New COMP_DATATableAdapter
            tbl = ta.GetData()
        End Using
        dgvTable.DataSource = tbl
        Call DataGridAlign_()

        If Not (tbl Is Nothing) Then
            tbl.Dispose()
        End If
    End Sub
    '01.排出担当者
    Private Sub ReadM01tanto_()
        ' MakeM01tanto_ finds each record again by the コード column.
        Dim tbl As dsAspGrid.m01tantoDataTable = Nothing

        Using ta As New m01tantoTableAdapter
            tbl = ta.GetData()
        End Using
        dgvTable.DataSource = tbl
        Call DataGridAlign_()

        If Not (tbl Is Nothing) Then
            tbl.Dispose()
        End If
    End Sub
    '05.処分担当者
    Private Sub ReadM05tanto_()
        ' MakeM05tanto_ finds each record again by the コード column.
        Dim tbl As dsAspGrid.m05tantoDataTable = Nothing

        Using ta As New m05tantoTableAdapter
            tbl = ta.GetData()
        End Using
        dgvTable.DataSource = tbl
        Call DataGridAlign_()

        If Not (tbl Is Nothing) Then
            tbl.Dispose()
        End If
    End Sub
    'データグリッドのアライン設定
    Private Sub DataGridAlign_()
        ' Walks the bound columns and right-aligns those whose value type is Int16, Int32 or
        ' Int64, matched on the lower-cased type name. For example, an Int32 code column becomes
        ' MiddleRight, while String, Decimal and DateTime columns keep the default alignment.
        For Each col As DataGridViewColumn In dgvTable.Columns
            Select Case col.ValueType.Name.ToLower
                Case "int16"
                    col.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Case "int32"
                    col.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Case "int64"
                    col.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            End Select

            ' No DoEvents runs inside this loop, so only a flag already set before the find can
            ' end the walk. In that case the walk stops after the current column, and later
            ' columns keep their default alignment.
            If m_bEsc = True Then
                Exit For
            End If
        Next
    End Sub
    'アップロード処理
    Private Sub DoUpload_()

        ' Index -1 means no table has been chosen yet.
        If cmbTable.SelectedIndex < 0 Then
            MessageBox.Show(WEBUPLOAD_MSG_NONE, WEBUPLOAD_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Exit Sub
        End If

        ' Zero selected rows covers both an empty selection and a grid emptied by a table change,
        ' so a Make routine only runs against rows of the table now chosen in the combo.
        If dgvTable.SelectedRows.Count = 0 Then
            MessageBox.Show(WEBUPLOAD_MSG_NONE, WEBUPLOAD_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Exit Sub
        End If

        ' The bar is emptied before the maintenance check, so a refused upload leaves no leftover
        ' progress.
        Call SetProgress_()

        ' MaintenanceEx decides whether the upload may go ahead. On False this returns without a
        ' message of its own, before any row is handed to m_cWeb.
        If m_cWeb.MaintenanceEx(True, True, False, False) = False Then
            Exit Sub
        End If
        ' Cleared after the check, so an Escape pressed earlier, for instance while browsing,
        ' cannot end the first row loop at once.
        m_bEsc = False

        ' Same EndKey dispatch as DoFind_. Each Make routine fills the progress bar and returns
        ' early when it sees the cancel flag.
        Select Case CInt(CType(cmbTable.SelectedItem, GrapeCity.Win.Input.ComboItem).Value)
            Case EndKey.M01           '01.排出事業者マスター
                Call MakeM01_()
            Case EndKey.M02           '02.排出事業場マスター
                Call MakeM02_()
            Case EndKey.M03           '03.運搬受託者マスター
                Call MakeM03_()
            Case EndKey.M04           '04.積替保管場所マスター
                Call MakeM04_()
            Case EndKey.M05           '05.処分受託者マスター
                Call MakeM05_()
            Case EndKey.M06           '06.処分場マスター
                Call MakeM06_()
            Case EndKey.M03no         '03.運搬許可番号
                Call MakeM03no_()
            Case EndKey.M06no         '06.処分許可番号
                Call MakeM06no_()
            Case EndKey.M10           '10.マニフェスト廃棄物種類マスター
                Call MakeM10_()
            Case EndKey.M101           '10.産業廃棄物種類マスター
                Call MakeM101_()
            Case EndKey.M102           '10.産業廃棄物名称マスター
                Call MakeM102_()
            Case EndKey.M11           '11.荷姿マスター
                Call MakeM11_()
            Case EndKey.M12           '12.単位マスター
                Call MakeM12_()
            Case EndKey.M13           '13.処理区分マスター
                Call MakeM13_()
            Case EndKey.M131
                Call MakeM131_()
            Case EndKey.M14           '14.地区マスター
                Call MakeM14_()
            Case EndKey.M17           '17.有害物質マスター
                Call MakeM17_()
            Case EndKey.M19           '19.形状マスター
                Call MakeM19_()
            Case EndKey.M_CAR
                Call MakeMcar_()
            Case EndKey.M_CARKIND
                Call MakeMcarkind_()
            Case EndKey.M_PERSON
                Call MakeMperson_()
            Case EndKey.MSDATA
                Call MakeMsdata_()
            Case EndKey.CN_KAISYA
                Call MakeCnkaisya_()
            Case EndKey.BSECTION
                Call MakeBsec_()
            Case EndKey.BTANTO
                Call MakeBtanto_()
            Case EndKey.EDI_INFO
                Call MakeWebinfo_()
            Case EndKey.COMPDATA
                Call MakeCompdata_()
            Case EndKey.M01TANTO
                Call MakeM01tanto_()
            Case EndKey.M05TANTO
                Call MakeM05tanto_()

            Case Else
                MessageBox.Show(WEBUPLOAD_MSG_NONE, WEBUPLOAD_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Exit Sub
        End Select

        ' On cancel the grid is emptied and Edi_UpLoad is skipped, so no success message appears.
        ' Rows already passed to Edi_UpDate before the Escape are not reversed here.
        If m_bEsc = True Then
            m_bEsc = False
            Call DoClearDataGrid_()
            Exit Sub
        End If

        ' A single Edi_UpLoad follows all the per-row Edi_UpDate or Edi_ReUpdate calls for the
        ' selection.
        Call m_cWeb.Edi_UpLoad()
        MessageBox.Show("登録できました。", WEBUPLOAD_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Reset after the message so the bar is empty for the next run.
        Call SetProgress_()

    End Sub
    '01.排出事業者マスター
    Private Sub MakeM01_()
        ' Make routines share one pattern. For each selected grid row they fetch the full record
        ' from dsAspData by the key cells, pass the first row of the result to Edi_UpDate with the
        ' table's EndKey and DataKBN.ADDMOD, step the progress bar, and let pending events run.
        Dim m01 As RALBETO.dsAspData.m01DataTable = Nothing
        ' Maximum equals the selected-row count and Value rises by one per row, so a finished run
        ' of 12 rows ends at 12 of 12.
        pgbUpcnt.Maximum = dgvTable.SelectedRows.Count

        Using m01ta As New RALBETO.dsAspDataTableAdapters.m01TableAdapter

            For Each row As DataGridViewRow In dgvTable.SelectedRows
                ' The key cell must still match a stored record: m01(0) takes the first row of the
                ' result and throws when the result is empty. A grid column named コード must exist,
                ' or Cells raises ArgumentException.
                m01 = m01ta.GetDataByKey(row.Cells("コード").Value)
                Call m_cWeb.Edi_UpDate(m01(0), EndKey.M01, DataKBN.ADDMOD, True, False)

                pgbUpcnt.Value += 1
                ' DoEvents repaints the bar and lets the KeyDown handler set m_bEsc between rows.
                System.Windows.Forms.Application.DoEvents()

                If m_bEsc = True Then
                    ' Return inside Using still disposes the adapter; DoUpload_ then sees m_bEsc,
                    ' clears the grid and skips the upload.
                    Return
                End If

            Next
        End Using
    End Sub
    '02.排出事業場マスター
    Private Sub MakeM02_()
        Dim m02 As RALBETO.dsAspData.m02DataTable = Nothing
        pgbUpcnt.Maximum = dgvTable.SelectedRows.Count

        Using m02ta As New RALBETO.dsAspDataTableAdapters.m02TableAdapter

            For Each row As DataGridViewRow In dgvTable.SelectedRows
                ' Keys are passed in the order 排出コード, then コード, and the first matching row is
                ' handed on as an M02 record.
                m02 = m02ta.GetDataByKey(row.Cells("排出コード").Value, row.Cells("コード").Value)
                Call m_cWeb.Edi_UpDate(m02(0), EndKey.M02, DataKBN.ADDMOD, True, False)

                pgbUpcnt.Value += 1
                System.Windows.Forms.Application.DoEvents()

                If m_bEsc = True Then
                    Return
                End If

            Next
        End Using
    End Sub
    '03.運搬受託者マスター
    Private Sub MakeM03_()
        Dim m03 As RALBETO.dsAspData.m03DataTable = Nothing
        pgbUpcnt.Maximum = dgvTable.SelectedRows.Count

        Using m03ta As New RALBETO.dsAspDataTableAdapters.m03TableAdapter

            For Each row As DataGridViewRow In dgvTable.SelectedRows
                ' Single コード lookup, handed on as an M03 record; an unmatched key throws at
                ' m03(0).
                m03 = m03ta.GetDataByKey(row.Cells("コード").Value)
                Call m_cWeb.Edi_UpDate(m03(0), EndKey.M03, DataKBN.ADDMOD, True, False)

                pgbUpcnt.Value += 1
                System.Windows.Forms.Application.DoEvents()

                If m_bEsc = True Then
                    Return
                End If

            Next
        End Using
    End Sub
    '04.積替保管場所マスター
    Private Sub MakeM04_()
        Dim m04 As RALBETO.dsAspData.m04DataTable = Nothing
        pgbUpcnt.Maximum = dgvTable.SelectedRows.Count

        Using m04ta As New RALBETO.dsAspDataTableAdapters.m04TableAdapter

            For Each row As DataGridViewRow In dgvTable.SelectedRows
                ' This is the only routine that converts コード with CInt before the lookup, so a
                ' non-numeric cell throws InvalidCastException here.
                m04 = m04ta.GetDataByKey(row.Cells("運搬コード").Value, CInt(row.Cells("コード").Value))
                Call m_cWeb.Edi_UpDate(m04(0), EndKey.M04, DataKBN.ADDMOD, True, False)

                pgbUpcnt.Value += 1
                System.Windows.Forms.Application.DoEvents()

                If m_bEsc = True Then
                    Return
                End If

            Next
        End Using
    End Sub
    '05.処分受託者マスター
    Private Sub MakeM05_()
        Dim m05 As RALBETO.dsAspData.m05DataTable = Nothing
        pgbUpcnt.Maximum = dgvTable.SelectedRows.Count

        Using m05ta As New RALBETO.dsAspDataTableAdapters.m05TableAdapter

            For Each row As DataGridViewRow In dgvTable.SelectedRows
                ' Single コード lookup, handed on as an M05 record.
                m05 = m05ta.GetDataByKey(row.Cells("コード").Value)
                Call m_cWeb.Edi_UpDate(m05(0), EndKey.M05, DataKBN.ADDMOD, True, False)

                pgbUpcnt.Value += 1
                System.Windows.Forms.Application.DoEvents()

                If m_bEsc = True Then
                    Return
                End If

            Next
        End Using
    End Sub
    '06.処分場マスター
    Private Sub MakeM06_()
        Dim m06 As RALBETO.dsAspData.m06DataTable = Nothing
        pgbUpcnt.Maximum = dgvTable.SelectedRows.Count

        Using m06ta As New RALBETO.dsAspDataTableAdapters.m06TableAdapter

            For Each row As DataGridViewRow In dgvTable.SelectedRows
                ' Keys are passed as 処分コード, then コード, matching the pair shown by ReadM06_.
                m06 = m06ta.GetDataByKey(row.Cells("処分コード").Value, row.Cells("コード").Value)
                Call m_cWeb.Edi_UpDate(m06(0), EndKey.M06, DataKBN.ADDMOD, True, False)

                pgbUpcnt.Value += 1
                System.Windows.Forms.Application.DoEvents()

                If m_bEsc = True Then
                    Return
                End If

            Next
        End Using
    End Sub
    '03.運搬許可番号
    Private Sub MakeM03no_()
        Dim m03no As RALBETO.dsAspData.m03noDataTable = Nothing
        pgbUpcnt.Maximum = dgvTable.SelectedRows.Count

        Using m03noTa As New RALBETO.dsAspDataTableAdapters.m03noTableAdapter

            For Each row As DataGridViewRow In dgvTable.SelectedRows
                ' Keys are passed as コード, then 許可番号, and the first row found is sent as M03no.
                m03no = m03noTa.GetDataByKey(row.Cells("コード").Value, row.Cells("許可番号").Value)
                Call m_cWeb.Edi_UpDate(m03no(0), EndKey.M03no, DataKBN.ADDMOD, True, False)

                pgbUpcnt.Value += 1
                System.Windows.Forms.Application.DoEvents()

                If m_bEsc = True Then
                    Return
                End If

            Next
        End Using
    End Sub
    '06.処分許可番号
    Private Sub MakeM06no_()
        Dim m06no As RALBETO.dsAspData.m06noDataTable = Nothing
        pgbUpcnt.Maximum = dgvTable.SelectedRows.Count

        Using m06noTa As New RALBETO.dsAspDataTableAdapters.m06noTableAdapter

            For Each row As DataGridViewRow In dgvTable.SelectedRows
                ' Three keys are passed in the order 処分コード, コード, 許可番号; every one of them must be a
                ' grid column.
                m06no = m06noTa.GetDataByKey(row.Cells("処分コード").Value, row.Cells("コード").Value, row.Cells("許可番号").Value)
                Call m_cWeb.Edi_UpDate(m06no(0), EndKey.M06no, DataKBN.ADDMOD, True, False)

                pgbUpcnt.Value += 1
                System.Windows.Forms.Application.DoEvents()

                If m_bEsc = True Then
                    Return
                End If

            Next
        End Using
    End Sub
    '10.マニフェスト廃棄物種類マスター
    Private Sub MakeM10_()
        Dim m10 As RALBETO.dsAspData.m10DataTable = Nothing
        pgbUpcnt.Maximum = dgvTable.SelectedRows.Count

        Using m10ta As New RALBETO.dsAspDataTableAdapters.m10TableAdapter

            For Each row As DataGridViewRow In dgvTable.SelectedRows
                ' Keys are passed as 区分, then マニ用種類; this table has no コード key.
                m10 = m10ta.GetDataByKey(row.Cells("区分").Value, row.Cells("マニ用種類").Value)
                Call m_cWeb.Edi_UpDate(m10(0), EndKey.M10, DataKBN.ADDMOD, True, False)

                pgbUpcnt.Value += 1
                System.Windows.Forms.Application.DoEvents()

                If m_bEsc = True Then
                    Return
                End If

            Next
        End Using
    End Sub
    '10.産業廃棄物種類マスター
    Private Sub MakeM101_()
        Dim m101 As RALBETO.dsAspData.m101DataTable = Nothing
        pgbUpcnt.Maximum = dgvTable.SelectedRows.Count

        Using m101ta As New RALBETO.dsAspDataTableAdapters.m101TableAdapter

            For Each row As DataGridViewRow In dgvTable.SelectedRows
                ' Single コード lookup, handed on as an M101 record.
                m101 = m101ta.GetDataByKey(row.Cells("コード").Value)
                Call m_cWeb.Edi_UpDate(m101(0), EndKey.M101, DataKBN.ADDMOD, True, False)

                pgbUpcnt.Value += 1
                System.Windows.Forms.Application.DoEvents()

                If m_bEsc = True Then
                    Return
                End If

            Next
        End Using
    End Sub
    '10.産業廃棄物名称マスター
    Private Sub MakeM102_()
        Dim m102 As RALBETO.dsAspData.m102DataTable = Nothing
        pgbUpcnt.Maximum = dgvTable.SelectedRows.Count

        Using m102ta As New RALBETO.dsAspDataTableAdapters.m102TableAdapter

            For Each row As DataGridViewRow In dgvTable.SelectedRows
                ' Keys are passed as 種類コード, then コード, and the first row found is sent as M102.
                m102 = m102ta.GetDataByKey(row.Cells("種類コード").Value, row.Cells("コード").Value)
                Call m_cWeb.Edi_UpDate(m102(0), EndKey.M102, DataKBN.ADDMOD, True, False)

                pgbUpcnt.Value += 1
                System.Windows.Forms.Application.DoEvents()

                If m_bEsc = True Then
                    Return
                End If

            Next
        End Using
    End Sub
    '11.荷姿マスター
    Private Sub MakeM11_()
        Dim m11 As RALBETO.dsAspData.m11DataTable = Nothing
        pgbUpcnt.Maximum = dgvTable.SelectedRows.Count

        Using m11ta As New RALBETO.dsAspDataTableAdapters.m11TableAdapter

            For Each row As DataGridViewRow In dgvTable.SelectedRows
                ' Single コード lookup, handed on as an M11 record.
                m11 = m11ta.GetDataByKey(row.Cells("コード").Value)
                Call m_cWeb.Edi_UpDate(m11(0), EndKey.M11, DataKBN.ADDMOD, True, False)

                pgbUpcnt.Value += 1
                System.Windows.Forms.Application.DoEvents()

                If m_bEsc = True Then
                    Return
                End If

            Next
        End Using
    End Sub
    '12.単位マスター
    Private Sub MakeM12_()
        Dim m12 As RALBETO.dsAspData.m12DataTable = Nothing
        pgbUpcnt.Maximum = dgvTable.SelectedRows.Count

        Using m12ta As New RALBETO.dsAspDataTableAdapters.m12TableAdapter

            For Each row As DataGridViewRow In dgvTable.SelectedRows
                ' Single コード lookup, handed on as an M12 record.
                m12 = m12ta.GetDataByKey(row.Cells("コード").Value)
                Call m_cWeb.Edi_UpDate(m12(0), EndKey.M12, DataKBN.ADDMOD, True, False)

                pgbUpcnt.Value += 1
                System.Windows.Forms.Application.DoEvents()

                If m_bEsc = True Then
                    Return
                End If

            Next
        End Using
    End Sub
    '13.処理区分マスター
    Private Sub MakeM13_()
        Dim m13 As RALBETO.dsAspData.m13DataTable = Nothing
        pgbUpcnt.Maximum = dgvTable.SelectedRows.Count

        Using m13ta As New RALBETO.dsAspDataTableAdapters.m13TableAdapter

            For Each row As DataGridViewRow In dgvTable.SelectedRows
                ' Single コード lookup, handed on as an M13 record.
                m13 = m13ta.GetDataByKey(row.Cells("コード").Value)
                Call m_cWeb.Edi_UpDate(m13(0), EndKey.M13, DataKBN.ADDMOD, True, False)

                pgbUpcnt.Value += 1
                System.Windows.Forms.Application.DoEvents()

                If m_bEsc = True Then
                    Return
                End If

            Next
        End Using
    End Sub
    '13.処理方法マスター
    Private Sub MakeM131_()
        Dim m131 As RALBETO.dsAspData.m131DataTable = Nothing
        pgbUpcnt.Maximum = dgvTable.SelectedRows.Count

        Using m131ta As New RALBETO.dsAspDataTableAdapters.m131TableAdapter

            For Each row As DataGridViewRow In dgvTable.SelectedRows
                ' Keys are passed as 処理コード, then コード, and the first row found is sent as M131.
                m131 = m131ta.GetDataByKey(row.Cells("処理コード").Value, row.Cells("コード").Value)
                Call m_cWeb.Edi_UpDate(m131(0), EndKey.M131, DataKBN.ADDMOD, True, False)

                pgbUpcnt.Value += 1
                System.Windows.Forms.Application.DoEvents()

                If m_bEsc = True Then
                    Return
                End If

            Next
        End Using
    End Sub
    '14.地区マスター
    Private Sub MakeM14_()
        Dim m14 As RALBETO.dsAspData.m14DataTable = Nothing
        pgbUpcnt.Maximum = dgvTable.SelectedRows.Count

        Using m14ta As New RALBETO.dsAspDataTableAdapters.m14TableAdapter

            For Each row As DataGridViewRow In dgvTable.SelectedRows
                ' Single コード lookup, handed on as an M14 record.
                m14 = m14ta.GetDataByKey(row.Cells("コード").Value)
                Call m_cWeb.Edi_UpDate(m14(0), EndKey.M14, DataKBN.ADDMOD, True, False)

                pgbUpcnt.Value += 1
                System.Windows.Forms.Application.DoEvents()

                If m_bEsc = True Then
                    Return
                End If

            Next
        End Using
    End Sub
    '17.有害物資マスター
    Private Sub MakeM17_()
        Dim m17 As RALBETO.dsAspData.m17DataTable = Nothing
        pgbUpcnt.Maximum = dgvTable.SelectedRows.Count

        Using m17ta As New RALBETO.dsAspDataTableAdapters.m17TableAdapter

            For Each row As DataGridViewRow In dgvTable.SelectedRows
                ' Single コード lookup, handed on as an M17 record.
                m17 = m17ta.GetDataByKey(row.Cells("コード").Value)
                Call m_cWeb.Edi_UpDate(m17(0), EndKey.M17, DataKBN.ADDMOD, True, False)

                pgbUpcnt.Value += 1
                System.Windows.Forms.Application.DoEvents()

                If m_bEsc = True Then
                    Return
                End If

            Next
        End Using
    End Sub
    '19.形状マスター
    Private Sub MakeM19_()
        Dim m19 As RALBETO.dsAspData.m19DataTable = Nothing
        pgbUpcnt.Maximum = dgvTable.SelectedRows.Count

        Using m19ta As New RALBETO.dsAspDataTableAdapters.m19TableAdapter

            For Each row As DataGridViewRow In dgvTable.SelectedRows
                ' Single コード lookup, handed on as an M19 record.
                m19 = m19ta.GetDataByKey(row.Cells("コード").Value)
                Call m_cWeb.Edi_UpDate(m19(0), EndKey.M19, DataKBN.ADDMOD, True, False)

                pgbUpcnt.Value += 1
                System.Windows.Forms.Application.DoEvents()

                If m_bEsc = True Then
                    Return
                End If

            Next
        End Using
    End Sub
    'MakeCar_()
    Private Sub MakeMcar_()
        Dim mCar As RALBETO.dsAspData.M_CarDataTable = Nothing
        pgbUpcnt.Maximum = dgvTable.SelectedRows.Count

        Using mCarTa As New RALBETO.dsAspDataTableAdapters.M_CarTableAdapter

            For Each row As DataGridViewRow In dgvTable.SelectedRows
                ' Single コード lookup, handed on as an M_CAR record.
                mCar = mCarTa.GetDataByKey(row.Cells("コード").Value)
                Call m_cWeb.Edi_UpDate(mCar(0), EndKey.M_CAR, DataKBN.ADDMOD, True, False)

                pgbUpcnt.Value += 1
                System.Windows.Forms.Application.DoEvents()

                If m_bEsc = True Then
                    Return
                End If

            Next
        End Using

    End Sub

    'MakeMcarkind_()
    Private Sub MakeMcarkind_()
        Dim mKind As RALBETO.dsAspData.M_CarkindDataTable = Nothing
        pgbUpcnt.Maximum = dgvTable.SelectedRows.Count

        Using mKindTa As New RALBETO.dsAspDataTableAdapters.M_CarkindTableAdapter

            For Each row As DataGridViewRow In dgvTable.SelectedRows
                ' Single コード lookup, handed on as an M_CARKIND record.
                mKind = mKindTa.GetDataByKey(row.Cells("コード").Value)
                Call m_cWeb.Edi_UpDate(mKind(0), EndKey.M_CARKIND, DataKBN.ADDMOD, True, False)

                pgbUpcnt.Value += 1
                System.Windows.Forms.Application.DoEvents()

                If m_bEsc = True Then
                    Return
                End If

            Next
        End Using
    End Sub

    'MakeMperson_()
    Private Sub MakeMperson_()
        Dim mPerson As RALBETO.dsAspData.M_PersonDataTable = Nothing
        pgbUpcnt.Maximum = dgvTable.SelectedRows.Count

        Using mPersonTa As New RALBETO.dsAspDataTableAdapters.M_PersonTableAdapter

            For Each row As DataGridViewRow In dgvTable.SelectedRows
                ' Single コード lookup, handed on as an M_PERSON record.
                mPerson = mPersonTa.GetDataByKey(row.Cells("コード").Value)
                Call m_cWeb.Edi_UpDate(mPerson(0), EndKey.M_PERSON, DataKBN.ADDMOD, True, False)

                pgbUpcnt.Value += 1
                System.Windows.Forms.Application.DoEvents()

                If m_bEsc = True Then
                    Return
                End If

            Next
        End Using
    End Sub

    Private Sub MakeMsdata_()
        Dim ms As RALBETO.dsAspData.msdataDataTable = Nothing
        ' joinTa is created outside any Using and is disposed explicitly at the end; the Exit For
        ' below is there so that cleanup is reached on cancel.
        Dim joinTa As RALBETO.dsAspDataTableAdapters.MsdataJoinMsdataunTableAdapter = New dsAspDataTableAdapters.MsdataJoinMsdataunTableAdapter
        Dim joinTBl As RALBETO.dsAspData.MsdataJoinMsdataunDataTable = Nothing
        Dim joinDr As RALBETO.dsAspData.MsdataJoinMsdataunRow = Nothing
        ' Progress counts registration numbers only; the join rows sent for one number do not
        ' advance the bar.
        pgbUpcnt.Maximum = dgvTable.SelectedRows.Count

        Using msNumTa As New RALBETO.dsAspDataTableAdapters.msdataTableAdapter

            ' Same 600 value as in ReadMsdata_, set before the loop so every lookup in it uses it.
            msNumTa.SetCommandTimeOut((3600 / 6))
            For Each row As DataGridViewRow In dgvTable.SelectedRows
                ms = msNumTa.GetDataByKey(row.Cells("登録番号").Value)
                ' With the box checked, each record goes to Edi_UpDate, marked in the code as a
                ' send reservation. Unchecked, it goes to Edi_ReUpdate with DataKBN.ADDMOD passed
                ' for both kind arguments.
                If chkReserv.Checked Then
                    Call m_cWeb.Edi_UpDate(ms(0), EndKey.MSDATA, DataKBN.ADDMOD, True, False) '送信予約
                Else
                    Call m_cWeb.Edi_ReUpdate(ms(0), EndKey.MSDATA, DataKBN.ADDMOD, DataKBN.ADDMOD, True, False)
                End If

                ' Every join row sharing the registration number is sent after its parent record.
                ' It follows the same checked or unchecked choice and passes the literal 37 where
                ' the other calls pass an EndKey member.
                joinTBl = joinTa.GetDataByKeyNum(row.Cells("登録番号").Value)
                For Each joinDr In joinTBl
                    If chkReserv.Checked Then
                        Call m_cWeb.Edi_UpDate(joinDr, 37, DataKBN.ADDMOD, True, False) '送信予約
                    Else
                        Call m_cWeb.Edi_ReUpdate(joinDr, 37, DataKBN.ADDMOD, DataKBN.ADDMOD, True, False)
                    End If
                Next

                pgbUpcnt.Value += 1
                Application.DoEvents()

                If m_bEsc = True Then
                    ' Exit For rather than Return, so the disposal after End Using still runs when
                    ' the operator cancels.
                    Exit For
                End If

            Next
        End Using

        ' The checks cover the case where the loop never assigned these tables.
        If Not (ms Is Nothing) Then
            ms.Dispose()
        End If
        If Not (joinTBl Is Nothing) Then
            joinTBl.Dispose()
        End If
        joinTa.Dispose()
    End Sub

    Private Sub MakeCnkaisya_()
        Dim cnkaisya As RALBETO.dsAspData.Cn_kaisyaDataTable = Nothing
        pgbUpcnt.Maximum = dgvTable.SelectedRows.Count

        Using cnkaisyaTa As New RALBETO.dsAspDataTableAdapters.Cn_kaisyaTableAdapter

            For Each row As DataGridViewRow In dgvTable.SelectedRows
                ' This table is looked up by GetDataByCnst with the コード cell; the rest follows the
                ' shared Make pattern.
                cnkaisya = cnkaisyaTa.GetDataByCnst(row.Cells("コード").Value)
                Call m_cWeb.Edi_UpDate(cnkaisya(0), EndKey.CN_KAISYA, DataKBN.ADDMOD, True, False)

                pgbUpcnt.Value += 1
                System.Windows.Forms.Application.DoEvents()

                If m_bEsc = True Then
                    Return
                End If

            Next
        End Using
    End Sub

    ' 部門マスター
    Private Sub MakeBsec_()
        Dim bsec As RALBETO.dsAspData.BsecDataTable = Nothing
        pgbUpcnt.Maximum = dgvTable.SelectedRows.Count

        Using bsecTa As New RALBETO.dsAspDataTableAdapters.BsecTableAdapter

            For Each row As DataGridViewRow In dgvTable.SelectedRows
                ' Single コード lookup, handed on as a BSECTION record.
                bsec = bsecTa.GetDataByKey(row.Cells("コード").Value)
                Call m_cWeb.Edi_UpDate(bsec(0), EndKey.BSECTION, DataKBN.ADDMOD, True, False)

                pgbUpcnt.Value += 1
                System.Windows.Forms.Application.DoEvents()

                If m_bEsc = True Then
                    Return
                End If

            Next
        End Using
    End Sub

    '社員マスター
    Private Sub MakeBtanto_()
        Dim btanto As RALBETO.dsAspData.BtantoDataTable = Nothing
        pgbUpcnt.Maximum = dgvTable.SelectedRows.Count

        Using btantoTa As New RALBETO.dsAspDataTableAdapters.BtantoTableAdapter

            For Each row As DataGridViewRow In dgvTable.SelectedRows
                ' Single コード lookup, handed on as a BTANTO record.
                btanto = btantoTa.GetDataByKey(row.Cells("コード").Value)
                Call m_cWeb.Edi_UpDate(btanto(0), EndKey.BTANTO, DataKBN.ADDMOD, True, False)

                pgbUpcnt.Value += 1
                System.Windows.Forms.Application.DoEvents()

                If m_bEsc = True Then
                    Return
                End If

            Next
        End Using
    End Sub

    '通知
    Private Sub MakeWebinfo_()
        Dim webinfo As RALBETO.dsAspData.WEB_INFODataTable = Nothing
        pgbUpcnt.Maximum = dgvTable.SelectedRows.Count

        Using webinfoTa As New RALBETO.dsAspDataTableAdapters.WEB_INFOTableAdapter

            For Each row As DataGridViewRow In dgvTable.SelectedRows
                ' Single コード lookup, handed on as an EDI_INFO record.
                webinfo = webinfoTa.GetDataByKey(row.Cells("コード").Value)
                Call m_cWeb.Edi_UpDate(webinfo(0), EndKey.EDI_INFO, DataKBN.ADDMOD, True, False)

                pgbUpcnt.Value += 1
                System.Windows.Forms.Application.DoEvents()

                If m_bEsc = True Then
                    Return
                End If

            Next
        End Using
    End Sub
    'ひも付け
    Private Sub MakeCompdata_()
        Dim compdata As RALBETO.dsAspData.COMP_DATADataTable = Nothing
        pgbUpcnt.Maximum = dgvTable.SelectedRows.Count

        Using compdataTa As New RALBETO.dsAspDataTableAdapters.COMP_DATATableAdapter

            For Each row As DataGridViewRow In dgvTable.SelectedRows
                ' Single コード lookup, handed on as a COMPDATA record.
                compdata = compdataTa.GetDataByKey(row.Cells("コード").Value)
                Call m_cWeb.Edi_UpDate(compdata(0), EndKey.COMPDATA, DataKBN.ADDMOD, True, False)

                pgbUpcnt.Value += 1
                System.Windows.Forms.Application.DoEvents()

                If m_bEsc = True Then
                    Return
                End If

            Next
        End Using
    End Sub
    '01.排出担当者
    Private Sub MakeM01tanto_()
        Dim m01tanto As RALBETO.dsAspData.m01tantoDataTable = Nothing
        pgbUpcnt.Maximum = dgvTable.SelectedRows.Count

        Using m01tantoTa As New RALBETO.dsAspDataTableAdapters.m01tantoTableAdapter

            For Each row As DataGridViewRow In dgvTable.SelectedRows
                ' Single コード lookup, handed on as an M01TANTO record.
                m01tanto = m01tantoTa.GetDataByKey(row.Cells("コード").Value)
                Call m_cWeb.Edi_UpDate(m01tanto(0), EndKey.M01TANTO, DataKBN.ADDMOD, True, False)

                pgbUpcnt.Value += 1
                System.Windows.Forms.Application.DoEvents()

                If m_bEsc = True Then
                    Return
                End If

            Next
        End Using
    End Sub
    '05.処分担当者
    Private Sub MakeM05tanto_()
        Dim m05tanto As RALBETO.dsAspData.m05tantoDataTable = Nothing
        pgbUpcnt.Maximum = dgvTable.SelectedRows.Count

        Using m05tantoTa As New RALBETO.dsAspDataTableAdapters.m05tantoTableAdapter

            For Each row As DataGridViewRow In dgvTable.SelectedRows
                ' Single コード lookup, handed on as an M05TANTO record; as in every Make loop,
                ' Escape is checked only after the row is sent.
                m05tanto = m05tantoTa.GetDataByKey(row.Cells("コード").Value)
                Call m_cWeb.Edi_UpDate(m05tanto(0), EndKey.M05TANTO, DataKBN.ADDMOD, True, False)

                pgbUpcnt.Value += 1
                System.Windows.Forms.Application.DoEvents()

                If m_bEsc = True Then
                    Return
                End If

            Next
        End Using
    End Sub
    'データグリッドのクリア処理
    Private Sub DoClearDataGrid_()
        ' Unbinding removes every row and with it any selection, which is what blocks DoUpload_
        ' after a table change or a cancel; the progress bar is reset at the same time.
        dgvTable.DataSource = Nothing
        Call SetProgress_()
    End Sub
End Class
