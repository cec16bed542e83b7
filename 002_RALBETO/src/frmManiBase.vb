Option Explicit On

Imports System.Data.SqlClient
Imports System.Windows.Forms

''' <summary>
''' マニフェスト入力画面（frmMani_Tyokou / Tumikae / Kensetu の共通部分）。
''' 登録番号（SetKey_num）のマニフェスト（msdata）と運搬区間（msdata_un）を表示し、
''' ReadOnlyX が False のときは変更を登録する。
''' </summary>
''' <remarks>
''' Codes are shown with their names from CAsp. The editable items are the slip number, the dates,
''' the reference number, the quantity and, per transport leg, the driver and the end date; they are
''' written back with one UPDATE per table in a transaction. A key with no manifest closes the form
''' during Load, so the caller finds it disposed after Show.
''' </remarks>
Public Class frmManiBase

    '===============================================================================
    '   定数
    '===============================================================================
    Private Const MANI_MSG_TITLE As String = "マニフェスト入力"

    '===============================================================================
    '   変数定義
    '===============================================================================
    Private m_iKey As Integer = 0                           ' 登録番号
    ''' <summary>
    ''' Used only to append CWebUtl.SystemTitle to the caption in Load, so it has to be set before
    ''' the form is shown.
    ''' </summary>
    Private m_iWeb As Integer = 0                           ' WEB区分
    Private m_bReadOnly As Boolean = False                  ' True:編集不可
    ''' <summary>
    ''' False until Load finishes successfully. While it is False, setting SetKey_num or ReadOnlyX
    ''' only stores the value, and FormClosed does not save the window position.
    ''' </summary>
    Private m_bOpen As Boolean = False                      ' 画面起動中フラグ

#Region " プロパティ "

    ''' <summary>ユーザID</summary>
    Public WriteOnly Property SetUserID() As Integer
        Set(ByVal Value As Integer)
            ' Written to the application settings rather than to a field, so it is shared with
            ' anything else that reads My.Settings.UserID; DoUpdate_ stores it as u_tanto.
            My.Settings.UserID = Value
        End Set
    End Property

    ''' <summary>登録番号（開いている画面に渡したときは読み直す）</summary>
    Public WriteOnly Property SetKey_num() As Integer
        Set(ByVal Value As Integer)
            m_iKey = Value
            ' On an open form the new key is read at once. The result of LoadData_ is ignored
            ' here, so a key with no manifest shows the message and leaves the earlier values on
            ' screen.
            If m_bOpen Then
                LoadData_()
            End If
        End Set
    End Property

    ''' <summary>WEB区分</summary>
    Public WriteOnly Property SetWebKidou() As Integer
        Set(ByVal Value As Integer)
            m_iWeb = Value
        End Set
    End Property

    ''' <summary>True:編集不可</summary>
    Public Property ReadOnlyX() As Boolean
        Get
            Return m_bReadOnly
        End Get
        Set(ByVal Value As Boolean)
            ' Applied immediately to an open form; before Load finishes, the value is only stored,
            ' and Load applies it.
            m_bReadOnly = Value
            If m_bOpen Then
                SetReadOnly_()
            End If
        End Set
    End Property

#End Region

#Region " イベント "

    Private Sub frmManiBase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        m_bOpen = False

        ' The caption gets the title for the WEB flag set through SetWebKidou.
        Text &= CWebUtl.SystemTitle(m_iWeb)

        ' A missing manifest or a read error closes the form during Load, before it becomes
        ' visible, so the caller finds it disposed.
        If LoadData_() = False Then
            Close()
            Exit Sub
        End If
        ' Applied after the data is loaded, because a ReadOnlyX value set before Show was only
        ' stored.
        SetReadOnly_()

        Dim cFormPos As New CFormPos
        cFormPos.NoSize = True
        ' When no saved placement is applied, the form is centred instead.
        If cFormPos.Move(Me) = False Then
            cFormPos.CenterWindow(Me)
        End If

        m_bOpen = True
    End Sub

    Private Sub frmManiBase_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Skips saving when Load closed the form early, because m_bOpen is still False then.
        If m_bOpen Then
            Dim cFormPos As New CFormPos
            cFormPos.Save(Me)
        End If
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        ' DoUpdate_ catches its own database errors and returns normally after validation
        ' messages, so the cursor is restored after it.
        Cursor = Cursors.WaitCursor
        DoUpdate_()
        Cursor = Cursors.Default
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
    End Sub

#End Region

#Region " メソッド "

    ''' <summary>
    ''' マニフェストの読込みと表示
    ''' </summary>
    ''' <returns>False:マニフェストなし</returns>
    Private Function LoadData_() As Boolean
        ' Declared outside Try so that Finally can dispose it; it stays Nothing if the adapter
        ' call throws.
        Dim dt As dsAspData.msdataDataTable = Nothing

        Try
            Using da As New dsAspDataTableAdapters.msdataTableAdapter
                dt = da.GetDataByKey(m_iKey)
            End Using
            ' A key with no manifest row returns False; in Load this leads to Close.
            If dt.Count = 0 Then
                MessageBox.Show("該当マニフェストは存在しません", MANI_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If

            ' Only the first row for the key is shown.
            Dim dr As DataRow = dt(0)
            ' Int_ turns null codes into 0, and CodeName_ then shows an empty label rather than
            ' the code 0.
            Dim iHcd As Integer = Int_(dr, "h_code")
            Dim iKind As Integer = Int_(dr, "kind_code")
            Dim iScd As Integer = Int_(dr, "s_code")

            lblKey.Text = m_iKey.ToString
            txtMno.Text = Str_(dr, "m_no")
            txtMdate.Text = Date_(dr, "m_date")
            txtOrdNo.Text = Str_(dr, "ord_no")
            lblHname.Text = CodeName_(iHcd, CAsp.GetM01(iHcd, 2))
            ' The branch name is looked up with its parent code as well, in the same way sj_code
            ' uses s_code below and tj_code uses t_code for the legs.
            lblJname.Text = CodeName_(Int_(dr, "j_code"), CAsp.GetM02(iHcd, Int_(dr, "j_code"), 2))
            lblKind.Text = CodeName_(iKind, CAsp.GetM101(iKind, 1))
            lblWaste.Text = CodeName_(Int_(dr, "name_code"), CAsp.GetM102(iKind, Int_(dr, "name_code"), 1))
            txtQuant.Text = Str_(dr, "quant")
            ' The unit label shows only the name, without the code prefix.
            lblUnit.Text = CAsp.GetM12(Int_(dr, "un_code"), 1)
            lblSname.Text = CodeName_(iScd, CAsp.GetM05(iScd, 2))
            lblSJname.Text = CodeName_(Int_(dr, "sj_code"), CAsp.GetM06(iScd, Int_(dr, "sj_code"), 2))
            txtSdate.Text = Date_(dr, "s_date")
            txtLastDate.Text = Date_(dr, "last_date")

            ' 運搬区間
            dgvUn.Rows.Clear()
            Dim dtUn As New DataTable
            Using cn As New SqlConnection(My.MySettings.Default.RALBETODataConnectionString)
                ' Legs are read in kukan order. DoUpdate_ later matches each grid row to its
                ' database row by the kukan value held in that row, not by its position.
                Using cmd As New SqlCommand("SELECT kukan, t_code, tj_code, t_tanto, t_date FROM ralbeto.msdata_un WHERE key_num = @key ORDER BY kukan", cn)
                    cmd.Parameters.Add("@key", SqlDbType.Int).Value = m_iKey
                    Using da As New SqlDataAdapter(cmd)
                        da.Fill(dtUn)
                    End Using
                End Using
            End Using
            ' The grid was cleared just above, so a reload through SetKey_num replaces the legs
            ' instead of appending to them.
            For Each drUn As DataRow In dtUn.Rows
                Dim iTcd As Integer = Int_(drUn, "t_code")
                ' Rows.Add fills columns by position: leg number, transporter, branch, driver and
                ' end date. These must line up with the colKukan, colTtanto and colTdate columns
                ' that DoUpdate_ reads.
                dgvUn.Rows.Add(drUn("kukan"),
                               CodeName_(iTcd, CAsp.GetM03(iTcd, 2)),
                               CodeName_(Int_(drUn, "tj_code"), CAsp.GetM04(iTcd, Int_(drUn, "tj_code"), 2)),
                               Str_(drUn, "t_tanto"),
                               Date_(drUn, "t_date"))
            Next
        Catch ex As Exception
            ' A failure while reading the legs also returns False, so during Load the form closes
            ' even though the manifest itself was found.
            MessageBox.Show(ex.Message, MANI_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        Finally
            ' Finally runs on the Return False paths too, so the typed table is disposed whether
            ' or not it had rows.
            If dt IsNot Nothing Then
                dt.Dispose()
            End If
        End Try

        Return True
    End Function

    ''' <summary>
    ''' 編集可否の設定
    ''' </summary>
    Private Sub SetReadOnly_()
        ' Only these six text boxes, two grid columns and the update button follow ReadOnlyX.
        For Each oTxt As TextBox In New TextBox() {txtMno, txtMdate, txtOrdNo, txtQuant, txtSdate, txtLastDate}
            oTxt.ReadOnly = m_bReadOnly
        Next
        colTtanto.ReadOnly = m_bReadOnly
        colTdate.ReadOnly = m_bReadOnly
        btnUpdate.Enabled = Not m_bReadOnly
    End Sub

    ''' <summary>
    ''' 登録処理
    ''' </summary>
    Private Sub DoUpdate_()
        ' Checked here as well as through the disabled btnUpdate, so nothing is written while
        ' ReadOnlyX is True.
        If m_bReadOnly Then Exit Sub
        ' Commits a cell that is still being edited, so the value typed into the current driver or
        ' date cell is the one validated and saved.
        dgvUn.EndEdit()

        ' 入力チェック
        Dim oMno As Object = Nothing, oQuant As Object = Nothing
        Dim oMdate As Object = Nothing, oSdate As Object = Nothing, oLastDate As Object = Nothing
        ' Validation stops at the first bad item, shows its message and focuses it. Blank fields
        ' give Nothing, which becomes DBNull in the UPDATE.
        If Dec_(txtMno, "交付番号", oMno) = False Then Exit Sub
        If DateVal_(txtMdate.Text, txtMdate, "交付日", oMdate) = False Then Exit Sub
        ' The limit matches the VarChar(9) parameter; the trimmed text is both checked and stored.
        If txtOrdNo.Text.Trim.Length > 9 Then
            MessageBox.Show("整理番号は 9 文字以内で入力してください。", MANI_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtOrdNo.Focus()
            Exit Sub
        End If
        If Dec_(txtQuant, "数量", oQuant) = False Then Exit Sub
        If DateVal_(txtSdate.Text, txtSdate, "処分終了日", oSdate) = False Then Exit Sub
        If DateVal_(txtLastDate.Text, txtLastDate, "最終処分終了日", oLastDate) = False Then Exit Sub
        ' One slot per leg row. With no legs the upper bound is -1 and the array is empty, so both
        ' leg loops are skipped.
        Dim oTdate(dgvUn.Rows.Count - 1) As Object
        For i As Integer = 0 To dgvUn.Rows.Count - 1
            ' A Nothing cell value counts as blank. On a bad date, focus goes to the whole grid
            ' rather than to the cell.
            If DateVal_(CStr(If(dgvUn.Rows(i).Cells(colTdate.Index).Value, "")), dgvUn, "運搬終了日", oTdate(i)) = False Then Exit Sub
            ' The driver text is trimmed neither here nor when it is stored; the 24-character
            ' limit matches its VarChar(24) parameter.
            If CStr(If(dgvUn.Rows(i).Cells(colTtanto.Index).Value, "")).Length > 24 Then
                MessageBox.Show("運搬担当者は 24 文字以内で入力してください。", MANI_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
        Next

        If MessageBox.Show("登録しますがよろしいですか？", MANI_MSG_TITLE, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Try
            Using cn As New SqlConnection(My.MySettings.Default.RALBETODataConnectionString)
                ' Opened explicitly because BeginTransaction needs an open connection.
                cn.Open()
                ' Both tables are written under one transaction. If any statement throws before
                ' Commit, disposing the uncommitted transaction rolls all of them back.
                Using tr As SqlTransaction = cn.BeginTransaction
                    Using cmd As New SqlCommand("UPDATE ralbeto.msdata SET m_no = @m_no, m_date = @m_date, ord_no = @ord_no, quant = @quant," &
                                                " s_date = @s_date, last_date = @last_date, u_date = @u_date, u_tanto = @u_tanto WHERE key_num = @key", cn, tr)
                        ' If(o, DBNull.Value) sends NULL for an item left blank.
                        cmd.Parameters.Add("@m_no", SqlDbType.Decimal).Value = If(oMno, DBNull.Value)
                        cmd.Parameters.Add("@m_date", SqlDbType.DateTime).Value = If(oMdate, DBNull.Value)
                        cmd.Parameters.Add("@ord_no", SqlDbType.VarChar, 9).Value = txtOrdNo.Text.Trim
                        cmd.Parameters.Add("@quant", SqlDbType.Decimal).Value = If(oQuant, DBNull.Value)
                        cmd.Parameters.Add("@s_date", SqlDbType.DateTime).Value = If(oSdate, DBNull.Value)
                        cmd.Parameters.Add("@last_date", SqlDbType.DateTime).Value = If(oLastDate, DBNull.Value)
                        ' Now is the client's local clock, read separately for each statement.
                        cmd.Parameters.Add("@u_date", SqlDbType.DateTime).Value = Now
                        cmd.Parameters.Add("@u_tanto", SqlDbType.Int).Value = My.Settings.UserID
                        cmd.Parameters.Add("@key", SqlDbType.Int).Value = m_iKey
                        cmd.ExecuteNonQuery()
                    End Using
                    ' One UPDATE per leg row in the grid; a leg whose kukan matches no database
                    ' row changes nothing.
                    For i As Integer = 0 To dgvUn.Rows.Count - 1
                        Using cmd As New SqlCommand("UPDATE ralbeto.msdata_un SET t_tanto = @t_tanto, t_date = @t_date, u_date = @u_date, u_tanto = @u_tanto" &
                                                    " WHERE key_num = @key AND kukan = @kukan", cn, tr)
                            cmd.Parameters.Add("@t_tanto", SqlDbType.VarChar, 24).Value = CStr(If(dgvUn.Rows(i).Cells(colTtanto.Index).Value, ""))
                            cmd.Parameters.Add("@t_date", SqlDbType.DateTime).Value = If(oTdate(i), DBNull.Value)
                            cmd.Parameters.Add("@u_date", SqlDbType.DateTime).Value = Now
                            cmd.Parameters.Add("@u_tanto", SqlDbType.Int).Value = My.Settings.UserID
                            cmd.Parameters.Add("@key", SqlDbType.Int).Value = m_iKey
                            cmd.Parameters.Add("@kukan", SqlDbType.Int).Value = CInt(dgvUn.Rows(i).Cells(colKukan.Index).Value)
                            cmd.ExecuteNonQuery()
                        End Using
                    Next
                    tr.Commit()
                End Using
            End Using
        Catch ex As Exception
            ' After a failure nothing is committed, and the entered values stay on screen for
            ' another try.
            MessageBox.Show(ex.Message, MANI_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End Try

        ' The form is not reloaded after saving, so the screen keeps the text as it was typed
        ' rather than as it was stored.
        MessageBox.Show("登録できました。", MANI_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' 数値の入力（空欄は Nothing）
    ''' </summary>
    Private Function Dec_(ByVal oTxt As TextBox, ByVal sItem As String, ByRef oValue As Object) As Boolean
        Dim dValue As Decimal
        oValue = Nothing
        If oTxt.Text.Trim = "" Then Return True
        ' Parses with the current culture and number style, so thousands separators are accepted;
        ' for example, " 1,000.5 " gives 1000.5 after trimming.
        If Decimal.TryParse(oTxt.Text.Trim, dValue) = False Then
            MessageBox.Show(sItem & "は数値で入力してください。", MANI_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            oTxt.Focus()
            Return False
        End If
        oValue = dValue
        Return True
    End Function

    ''' <summary>
    ''' 日付の入力（空欄は Nothing）
    ''' </summary>
    Private Function DateVal_(ByVal sText As String, ByVal oCtl As Control, ByVal sItem As String, ByRef oValue As Object) As Boolean
        Dim dValue As Date
        oValue = Nothing
        If sText.Trim = "" Then Return True
        ' Date.TryParse follows the current culture and accepts more formats than the yyyy/MM/dd
        ' named in the message.
        If Date.TryParse(sText.Trim, dValue) = False Then
            MessageBox.Show(sItem & "は日付（yyyy/MM/dd）で入力してください。", MANI_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            oCtl.Focus()
            Return False
        End If
        ' Any time part is dropped, so only the date is stored.
        oValue = dValue.Date
        Return True
    End Function

    Private Shared Function CodeName_(ByVal iCode As Integer, ByVal sName As String) As String
        ' Example: (5, "X") gives "5  X" with two spaces, while code 0 gives an empty string
        ' whatever the name.
        If iCode = 0 Then Return ""
        Return iCode.ToString & "  " & sName
    End Function

    Private Shared Function Int_(ByVal dr As DataRow, ByVal sCol As String) As Integer
        If IsDBNull(dr(sCol)) Then Return 0
        Return CInt(dr(sCol))
    End Function

    Private Shared Function Str_(ByVal dr As DataRow, ByVal sCol As String) As String
        If IsDBNull(dr(sCol)) Then Return ""
        Return dr(sCol).ToString.Trim
    End Function

    Private Shared Function Date_(ByVal dr As DataRow, ByVal sCol As String) As String
        If IsDBNull(dr(sCol)) Then Return ""
        ' The "/" in the format is the culture's date separator, so the displayed text follows the
        ' current culture.
        Return CDate(dr(sCol)).ToString("yyyy/MM/dd")
    End Function

#End Region

End Class
