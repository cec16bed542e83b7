Option Explicit On

Imports System.Data.SqlClient
Imports System.Windows.Forms

''' <summary>
''' マスタ登録画面（frmMaster_M01 … M06 の共通部分）。
''' ダウンロード画面から渡された業者データ（cCorpData）で新しいマスタ行を表示し、コードとフリガナを
''' 入力してそのマスタへ登録する。SetWebUpdate のときは登録した行を ASP へ送信する。
''' </summary>
''' <remarks>
''' Each derived form names its table, its upload table number (CWebUtl.TB_*), its typed DataTable
''' and its code columns through SetMaster_. The row is inserted with the columns that are set and
''' exist in the database table (M04's place code column starts with a full-width "ｊ").
''' </remarks>
Public Class frmMasterBase

    '===============================================================================
    '   定数
    '===============================================================================
    Private Const MASTER_MSG_TITLE As String = "マスタ登録"

    '===============================================================================
    '   変数定義
    '===============================================================================
    Private m_iWeb As Integer = 0                           ' WEB区分
    ''' <summary>
    ''' Set through SetWebUpdate; DoUpdate_ sends the registered row only when this is True and
    ''' m_cWeb.AspKbn is not 0.
    ''' </summary>
    Private m_bWebUp As Boolean = False                     ' True:ASPへ送信
    ''' <summary>
    ''' Set through SetYobidashi; a value of 1 makes btnUpdate_Click close the form after a
    ''' successful registration, and any other value keeps it open for further entries.
    ''' </summary>
    Private m_iYobidashi As Integer = 0                     ' 呼出し区分（1:他画面から）
    ''' <summary>
    ''' Nothing is allowed here: ShowCorp_ then fills the fields from a new, empty clsCorpData.
    ''' </summary>
    Private m_oCorp As clsCorpData = Nothing                ' 業者データ
    ''' <summary>
    ''' A value of 0 or less means no parent has been chosen. For a master with a parent column,
    ''' NextCode_ then returns 1 without querying.
    ''' </summary>
    Private m_iOya As Integer = 0                           ' 親コード
    ''' <summary>
    ''' Created in Load from m_iWeb and disposed in FormClosed. DoUpdate_ reads the RALBETO_ID from
    ''' it and sends the upload through it, so it exists only while the form is shown.
    ''' </summary>
    Private m_cWeb As Cls_WebData = Nothing                 ' Web共通クラス
    ''' <summary>
    ''' Stays False until Load has finished, so cCorpData and SetOya_ called before the form is
    ''' shown only store their values. Load's own ShowCorp_ call then displays them.
    ''' </summary>
    Private m_bOpen As Boolean = False                      ' 画面起動中フラグ

    ''' <summary>
    ''' The fields from here down are set only by SetMaster_, which each derived constructor calls.
    ''' </summary>
    Private m_sTable As String = ""                         ' テーブル名
    Private m_iTb As Integer = CWebUtl.TB_NONE              ' 送信テーブル番号
    ''' <summary>
    ''' Never filled with rows. It supplies NewRow for the insert, each column's MaxLength for the
    ''' length check, AllowDBNull for defaults, and the list of columns that DoUpdate_ tries to
    ''' insert.
    ''' </summary>
    Private m_dtMaster As DataTable = Nothing               ' 型付きテーブル（行の型）
    ''' <summary>
    ''' This is the typed-table column name, which can differ from the database name by a full-width
    ''' "ｊ". DbColumn_ resolves it before it is used in SQL.
    ''' </summary>
    Private m_sCode As String = ""                          ' コードの列
    ''' <summary>
    ''' An empty string means the master has no parent, and SetMaster_ then hides the parent
    ''' controls.
    ''' </summary>
    Private m_sOya As String = ""                           ' 親コードの列（なし ""）

#Region " プロパティ "

    ''' <summary>True:登録した行をASPへ送信する</summary>
    Public WriteOnly Property SetWebUpdate() As Boolean
        Set(ByVal Value As Boolean)
            m_bWebUp = Value
        End Set
    End Property

    ''' <summary>WEB区分</summary>
    Public WriteOnly Property SetWebKidou() As Integer
        Set(ByVal Value As Integer)
            ' Must be set before the form loads, because Load builds Cls_WebData from this value.
            m_iWeb = Value
        End Set
    End Property

    ''' <summary>ユーザID</summary>
    Public WriteOnly Property SetUserID() As Integer
        Set(ByVal Value As Integer)
            ' Writes to the application-wide setting; DoUpdate_ stores the value in u_tanto.
            My.Settings.UserID = Value
        End Set
    End Property

    ''' <summary>呼出し区分（1:他画面からの呼出し、登録後に閉じる）</summary>
    Public WriteOnly Property SetYobidashi() As Integer
        Set(ByVal Value As Integer)
            m_iYobidashi = Value
        End Set
    End Property

    ''' <summary>業者データ（開いている画面に渡したときは表示し直す）</summary>
    Public WriteOnly Property cCorpData() As clsCorpData
        Set(ByVal Value As clsCorpData)
            ' When the form is already open, the new data is shown at once. ShowCorp_ also
            ' recomputes the code and clears the kana, discarding anything the user had typed.
            m_oCorp = Value
            If m_bOpen Then
                ShowCorp_()
            End If
        End Set
    End Property

#End Region

#Region " 派生フォーム用 "

    ''' <summary>
    ''' 対象マスタの設定（派生フォームのコンストラクタから）
    ''' </summary>
    Protected Sub SetMaster_(ByVal sTable As String, ByVal iTb As Integer, ByVal dtMaster As DataTable,
                             ByVal sCode As String, ByVal sOya As String, ByVal sOyaTitle As String)
        ' Must run after InitializeComponent, because it sets the parent label and the parent
        ' controls. It must also run before Load, because Load's ShowCorp_ queries m_sTable
        ' through NextCode_.
        m_sTable = sTable
        m_iTb = iTb
        m_dtMaster = dtMaster
        m_sCode = sCode
        m_sOya = sOya
        lblOya.Text = sOyaTitle
        ' The parent label, code box and name label are shown only for masters with a parent
        ' column (M02, M04, M06).
        lblOya.Visible = (sOya <> "")
        txtOya.Visible = (sOya <> "")
        lblOyaName.Visible = (sOya <> "")
    End Sub

    ''' <summary>親コード</summary>
    Protected Sub SetOya_(ByVal iOya As Integer)
        ' Behaves like cCorpData: the value is stored, and it is redisplayed only if the form is
        ' open.
        m_iOya = iOya
        If m_bOpen Then
            ShowCorp_()
        End If
    End Sub

    ''' <summary>親コードの名称</summary>
    Protected Overridable Function GetOyaName_(ByVal iOya As Integer) As String
        ' The base returns an empty name. Forms with a parent override this to look the code up in
        ' the parent master.
        Return ""
    End Function

#End Region

#Region " イベント "

    Private Sub frmMasterBase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The flag is held False for the whole of Load, so setters triggered during initialisation
        ' do not redisplay.
        m_bOpen = False

        ' Web共通クラスを生成する
        m_cWeb = New Cls_WebData(m_iWeb)
        ' The system title is chosen from the AspKbn that Cls_WebData reports, not from m_iWeb
        ' directly.
        Text &= CWebUtl.SystemTitle(m_cWeb.AspKbn)

        ' Shows whatever corporation data and parent code were passed in before opening, and fills
        ' txtCode with the next free code.
        ShowCorp_()

        ' フォームの座標を設定
        Dim cFormPos As New CFormPos
        ' The saved position is restored but the size is not. If no position is saved, the form is
        ' centred instead.
        cFormPos.NoSize = True
        If cFormPos.Move(Me) = False Then
            cFormPos.CenterWindow(Me)
        End If

        m_bOpen = True
    End Sub

    Private Sub frmMasterBase_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The position is saved for the next Move call. m_cWeb is Nothing if Load never ran, hence
        ' the check.
        Dim cFormPos As New CFormPos
        cFormPos.Save(Me)
        If m_cWeb IsNot Nothing Then
            m_cWeb.Dispose()
        End If
    End Sub

    Private Sub txtOya_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOya.Validated
        Dim iOya As Integer = 0
        ' Text that is not a number leaves iOya at 0, which is treated as "no parent".
        Integer.TryParse(txtOya.Text, iOya)
        ' Work is done only when the parent code really changed. For example, changing from 0 to
        ' 12 shows parent 12's name and sets txtCode to the largest code under parent 12 plus 1.
        If iOya <> m_iOya Then
            m_iOya = iOya
            lblOyaName.Text = GetOyaName_(m_iOya)
            txtCode.Text = NextCode_().ToString
        End If
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        ' The wait cursor covers the database work. The confirmation and result message boxes
        ' inside DoUpdate_ also appear while it is shown.
        Cursor = Cursors.WaitCursor
        Dim bOK As Boolean = DoUpdate_()
        Cursor = Cursors.Default

        ' 他画面からの呼出しは登録したら閉じる
        If bOK AndAlso m_iYobidashi = 1 Then
            Close()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
    End Sub

#End Region

#Region " メソッド "

    ''' <summary>
    ''' 業者データと次のコードを表示する
    ''' </summary>
    Private Sub ShowCorp_()
        ' A parent code of 0 or less is shown as blank rather than "0".
        txtOya.Text = If(m_iOya > 0, m_iOya.ToString, "")
        ' Masters without a parent skip the name lookup entirely.
        lblOyaName.Text = If(m_sOya <> "", GetOyaName_(m_iOya), "")
        ' Every redisplay proposes a fresh code, so a code the user typed is replaced.
        txtCode.Text = NextCode_().ToString
        ' The kana is always cleared, because the downloaded corporation data carries no kana.
        txtKana.Text = ""

        ' Falls back to an empty clsCorpData, so the text boxes get that object's defaults instead
        ' of failing on Nothing.
        Dim oCorp As clsCorpData = If(m_oCorp, New clsCorpData)
        txtName.Text = oCorp.Name
        txtYno.Text = oCorp.Y_no
        txtAdr1.Text = oCorp.Adr1
        txtAdr2.Text = oCorp.Adr2
        txtTel.Text = oCorp.Tel
        txtFax.Text = oCorp.Fax
    End Sub

    ''' <summary>
    ''' 使われていない次のコード（親コードの中で最大 + 1）
    ''' </summary>
    Private Function NextCode_() As Integer
        ' A parent master with no parent chosen proposes 1 without a query, because the maximum
        ' can only be taken within one parent.
        If m_sOya <> "" AndAlso m_iOya <= 0 Then Return 1

        Try
            Using cn As New SqlConnection(My.MySettings.Default.RALBETODataConnectionString)
                cn.Open()
                ' The code column goes through DbColumn_ because the typed name may use a
                ' full-width "ｊ" where the database uses a half-width one.
                Dim sSql As String = "SELECT MAX([" & DbColumn_(cn, m_sCode) & "]) FROM ralbeto." & m_sTable
                If m_sOya <> "" Then
                    ' For parent masters, the maximum is taken only among rows of the current
                    ' parent, so codes are numbered separately per parent.
                    sSql &= " WHERE " & m_sOya & " = @oya"
                End If
                Using cmd As New SqlCommand(sSql, cn)
                    If m_sOya <> "" Then
                        cmd.Parameters.Add("@oya", SqlDbType.Int).Value = m_iOya
                    End If
                    Dim oMax As Object = cmd.ExecuteScalar()
                    ' MAX over no rows yields DBNull, so the first code under a new parent is 1.
                    ' If the maximum is 41, the method returns 42.
                    If oMax Is Nothing OrElse IsDBNull(oMax) Then Return 1
                    Return CInt(oMax) + 1
                End Using
            End Using
        Catch ex As Exception
            ' Any database error is reported, and 1 is proposed so the field is never left empty.
            MessageBox.Show(ex.Message, MASTER_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return 1
        End Try
    End Function

    ''' <summary>
    ''' データベースのテーブルの列名一覧
    ''' </summary>
    Private Function DbColumns_(ByVal cn As SqlConnection) As DataColumnCollection
        Dim dt As New DataTable
        ' "WHERE 1 = 0" returns no rows but still gives the table's column schema, which is all
        ' this method needs.
        Using cmd As New SqlCommand("SELECT * FROM ralbeto." & m_sTable & " WHERE 1 = 0", cn)
            Using da As New SqlDataAdapter(cmd)
                da.Fill(dt)
            End Using
        End Using
        ' Each call runs its own query. DoUpdate_ therefore fetches the collection once and passes
        ' it to the shared overload.
        Return dt.Columns
    End Function

    ''' <summary>
    ''' 型付きテーブルの列名に当たるデータベースの列名（全角「ｊ」は半角でも探す、なければ ""）
    ''' </summary>
    Private Function DbColumn_(ByVal cn As SqlConnection, ByVal sCol As String) As String
        Return DbColumn_(DbColumns_(cn), sCol)
    End Function

    Private Shared Function DbColumn_(ByVal oCols As DataColumnCollection, ByVal sCol As String) As String
        ' An exact match is tried first. The fallback replaces every full-width "ｊ" with a
        ' half-width "j", which covers M04's "ｊ_code".
        If oCols.Contains(sCol) Then Return oCols(sCol).ColumnName
        If oCols.Contains(sCol.Replace("ｊ", "j")) Then Return oCols(sCol.Replace("ｊ", "j")).ColumnName
        ' Returns the column name as the database spells it, so it can be placed in brackets in
        ' SQL. An empty string means the typed column does not exist in the table.
        Return ""
    End Function

    ''' <summary>
    ''' 入力チェック
    ''' </summary>
    Private Function CheckInput_(ByRef iOya As Integer, ByRef iCode As Integer) As Boolean
        If m_sOya <> "" Then
            ' The parent code is required only when the master has a parent column, and it must be
            ' a positive integer.
            If Integer.TryParse(txtOya.Text, iOya) = False OrElse iOya <= 0 Then
                MessageBox.Show(lblOya.Text & "を入力してください。", MASTER_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtOya.Focus()
                Return False
            End If
        End If
        ' The code must parse as an integer greater than 0. A code already in use is caught later,
        ' in DoUpdate_.
        If Integer.TryParse(txtCode.Text, iCode) = False OrElse iCode <= 0 Then
            MessageBox.Show("コードを入力してください。", MASTER_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtCode.Focus()
            Return False
        End If
        ' A name made of spaces only counts as empty.
        If txtName.Text.Trim = "" Then
            MessageBox.Show("名称を入力してください。", MASTER_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtName.Focus()
            Return False
        End If

        ' 桁数（型付きテーブルの列の長さ）
        For Each oTxt As TextBox In New TextBox() {txtKana, txtName, txtYno, txtAdr1, txtAdr2, txtTel, txtFax}
            ' Each text box's Tag holds its typed-table column name. MaxLength is -1 for unlimited
            ' columns, so iMax > 0 skips those.
            Dim iMax As Integer = m_dtMaster.Columns(CStr(oTxt.Tag)).MaxLength
            If iMax > 0 AndAlso oTxt.Text.Length > iMax Then
                ' AccessibleName supplies the field's label for the message. The first field over
                ' its limit gets the focus.
                MessageBox.Show(CStr(oTxt.AccessibleName) & "は " & iMax & " 文字以内で入力してください。", MASTER_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                oTxt.Focus()
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' 登録処理
    ''' </summary>
    ''' <returns>True:登録した</returns>
    Private Function DoUpdate_() As Boolean
        Dim iOya As Integer = 0
        Dim iCode As Integer = 0

        ' Nothing touches the database until the input checks pass.
        If CheckInput_(iOya, iCode) = False Then Return False

        ' The new row is created from the typed table but never added to it. It only carries the
        ' values and column defaults for the insert and the upload.
        Dim dr As DataRow = m_dtMaster.NewRow

        Try
            Using cn As New SqlConnection(My.MySettings.Default.RALBETODataConnectionString)
                cn.Open()
                ' The schema is read once and reused for every column lookup in this registration.
                Dim oCols As DataColumnCollection = DbColumns_(cn)

                ' 登録済みのコード
                Dim sWhere As String = " WHERE [" & DbColumn_(oCols, m_sCode) & "] = @code"
                ' The duplicate check is limited to one parent, so the same code may exist under
                ' different parents.
                If m_sOya <> "" Then
                    sWhere &= " AND " & m_sOya & " = @oya"
                End If
                Using cmd As New SqlCommand("SELECT COUNT(*) FROM ralbeto." & m_sTable & sWhere, cn)
                    cmd.Parameters.Add("@code", SqlDbType.Int).Value = iCode
                    cmd.Parameters.Add("@oya", SqlDbType.Int).Value = iOya
                    ' The duplicate check runs before the confirmation, so the user is never asked
                    ' to confirm a code that would be rejected.
                    If CInt(cmd.ExecuteScalar()) > 0 Then
                        MessageBox.Show("コード " & iCode & " は登録済みです。", MASTER_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        txtCode.Focus()
                        Return False
                    End If
                End Using

                ' Answering No returns False, so a caller using Yobidashi 1 keeps the form open.
                If MessageBox.Show("登録しますがよろしいですか？", MASTER_MSG_TITLE, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                    Return False
                End If

                ' 行の値
                dr(m_sCode) = iCode
                ' The parent column is filled only for masters that have one.
                If m_sOya <> "" Then
                    dr(m_sOya) = iOya
                End If
                For Each oTxt As TextBox In New TextBox() {txtKana, txtName, txtYno, txtAdr1, txtAdr2, txtTel, txtFax}
                    ' Values are stored trimmed, in the column named by each text box's Tag.
                    dr(CStr(oTxt.Tag)) = oTxt.Text.Trim
                Next
                ' SetValue_ skips any of these columns that the typed table lacks, so one list
                ' works for every master.
                SetValue_(dr, "learn_cnt", 0)
                SetValue_(dr, "u_date", Now)
                SetValue_(dr, "u_tanto", My.Settings.UserID)
                SetValue_(dr, "RALBETO_ID", m_cWeb.Get_RalbetoID)
                SetValue_(dr, "WEB_KBN", 9)
                ' 空欄にできない列は既定値
                For Each oCol As DataColumn In m_dtMaster.Columns
                    ' Non-nullable columns still empty at this point get "" for string columns, or
                    ' 0 converted to the column's type for others.
                    If oCol.AllowDBNull = False AndAlso IsDBNull(dr(oCol)) Then
                        dr(oCol) = If(oCol.DataType Is GetType(String), CObj(""), Convert.ChangeType(0, oCol.DataType))
                    End If
                Next

                ' 追加（値のある列だけ）
                Dim sCols As String = ""
                ' Placeholders are numbered from the parameter count before each Add. The first
                ' included column gets @p0 in both the VALUES list and the parameter name, the
                ' next gets @p1, and so on.
                Dim sVals As String = ""
                Using cmd As New SqlCommand("", cn)
                    For Each oCol As DataColumn In m_dtMaster.Columns
                        Dim sDb As String = DbColumn_(oCols, oCol.ColumnName)
                        ' Columns missing from the database or still DBNull are left out, so the
                        ' database's own defaults apply to them.
                        If sDb <> "" AndAlso IsDBNull(dr(oCol)) = False Then
                            sCols &= If(sCols = "", "", ", ") & "[" & sDb & "]"
                            sVals &= If(sVals = "", "", ", ") & "@p" & cmd.Parameters.Count
                            cmd.Parameters.AddWithValue("@p" & cmd.Parameters.Count, dr(oCol))
                        End If
                    Next
                    cmd.CommandText = "INSERT INTO ralbeto." & m_sTable & " (" & sCols & ") VALUES (" & sVals & ")"
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            ' Any error while checking or inserting is shown and yields False. The upload and the
            ' next-code refresh are then skipped.
            MessageBox.Show(ex.Message, MASTER_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End Try

        ' ASPへ送信（1:登録）
        If m_bWebUp AndAlso m_cWeb.AspKbn <> 0 Then
            ' The upload runs only after the insert succeeded, and only when SetWebUpdate is on
            ' and AspKbn is not 0. Edi_UpLoad is called only if Edi_UpDate with the row, the table
            ' number and 1 returns True.
            If m_cWeb.Edi_UpDate(dr, m_iTb, 1, True) = True Then
                m_cWeb.Edi_UpLoad()
            End If
        End If

        MessageBox.Show("登録できました。", MASTER_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)

        ' 続けて登録するときは次のコード
        txtCode.Text = NextCode_().ToString
        Return True
    End Function

    Private Shared Sub SetValue_(ByVal dr As DataRow, ByVal sCol As String, ByVal oValue As Object)
        ' Missing columns are ignored silently.
        If dr.Table.Columns.Contains(sCol) Then
            dr(sCol) = oValue
        End If
    End Sub

#End Region

End Class
