Option Explicit On

Imports System.Data.SqlClient
Imports System.Windows.Forms

''' <summary>
''' カナ検索画面。TypeNumber のマスタを五十音の行で絞り込んで一覧し、選んだコードを返す。
''' </summary>
''' <remarks>
''' Types with a place (M02, M04, M06) narrow the list by the company code given in CodeName when
''' the caller set one (JyutaiCol, SJcode, TJcode, Sansho) and then return the place code in
''' CodeName; the TYPA place types list every place and return the company code in CodeName and the
''' place code in CodePlace. OK with "除外" (SelJ) returns 0, which the callers' combos hold as the
''' blank item.
''' </remarks>
Public Class frmSelectKana

    '===============================================================================
    '   定数
    '===============================================================================
    Private Const SELKANA_TITLE As String = "カナ検索"

    ' 五十音の行（あ か さ た な は ま や ら わ）に属する文字（ひらがな）
    Private Shared ReadOnly KANA_ROWS() As String = {
        "ぁあぃいぅうぇえぉおゔ", "かがきぎくぐけげこご", "さざしじすずせぜそぞ", "ただちぢっつづてでとど", "なにぬねの",
        "はばぱひびぴふぶぷへべぺほぼぽ", "まみむめも", "ゃやゅゆょよ", "らりるれろ", "ゎわゐゑをん"}
    ' 半角カナと対応するひらがな
    Private Const HAN_KANA As String = "ｦｧｨｩｪｫｬｭｮｯｰｱｲｳｴｵｶｷｸｹｺｻｼｽｾｿﾀﾁﾂﾃﾄﾅﾆﾇﾈﾉﾊﾋﾌﾍﾎﾏﾐﾑﾒﾓﾔﾕﾖﾗﾘﾙﾚﾛﾜﾝ"
    ''' <summary>
    ''' Parallel to HAN_KANA character by character, so both strings must stay the same length. For
    ''' example, "ｶ" is at index 16 in HAN_KANA and "か" is at index 16 here.
    ''' </summary>
    Private Const HAN_HIRA As String = "をぁぃぅぇぉゃゅょっーあいうえおかきくけこさしすせそたちつてとなにぬねのはひふへほまみむめもやゆよらりるれろわん"

    '===============================================================================
    '   変数定義
    '===============================================================================
    Private m_iWeb As Integer = 0                               ' WEB区分
    ''' <summary>
    ''' Read by SetType_ in Load, so TypeNumber must be set before the form is shown.
    ''' </summary>
    Private m_iType As SelectKanaTypeNum = SelectKanaTypeNum.Haisyutu
    ''' <summary>
    ''' On input it is the code to preselect, or the company to narrow by. On OK it holds the
    ''' selected code, or 0 for exclude. On Cancel it keeps the caller's value.
    ''' </summary>
    Private m_iCode As Integer = 0                              ' コード（初期値／絞込み・戻り値）
    ''' <summary>
    ''' Stays 0 for masters without a place column and after exclude.
    ''' </summary>
    Private m_iPlace As Integer = 0                             ' 事業場コード（戻り値）
    Private m_bNewView As Boolean = False                       ' True:全件から表示
    ''' <summary>
    ''' Controls both the exclude button's visibility and whether F5 is handled.
    ''' </summary>
    Private m_bSelJ As Boolean = False                          ' True:F5 除外を使う
    Private m_bJwNet As Boolean = False                         ' True:加入者番号を表示

    Private m_sTable As String = ""                             ' マスタ
    Private m_sCode As String = ""                              ' 業者コードの列
    Private m_sPlace As String = ""                             ' 事業場コードの列
    ''' <summary>
    ''' When True, LoadData_ filters by m_iCode and Load skips the initial selection, since the code
    ''' is a company code rather than a list entry.
    ''' </summary>
    Private m_bNarrow As Boolean = False                        ' CodeName で業者を絞り込む
    ''' <summary>
    ''' SetTable_ sets this from the same argument as m_bNarrow.
    ''' </summary>
    Private m_bPlaceToCode As Boolean = False                   ' 事業場コードを CodeName で返す
    ''' <summary>
    ''' Replaced on every LoadData_ call. It stays an empty table if the type has no master or the
    ''' load failed.
    ''' </summary>
    Private m_dt As DataTable = Nothing

    ' 前回のカナ行（種別ごと、NewView = False のとき使う）
    Private Shared m_oLastRow As New Dictionary(Of SelectKanaTypeNum, Integer)

#Region " プロパティ "

    ''' <summary>WEB区分</summary>
    Public WriteOnly Property WebKbn() As Integer
        Set(ByVal Value As Integer)
            m_iWeb = Value
        End Set
    End Property

    ''' <summary>検索対象</summary>
    Public WriteOnly Property TypeNumber() As SelectKanaTypeNum
        Set(ByVal Value As SelectKanaTypeNum)
            ' Must be set before Load.
            m_iType = Value
        End Set
    End Property

    ''' <summary>コード（設定：初期選択または絞込みの業者コード、取得：選んだコード）</summary>
    Public Property CodeName() As Integer
        Get
            Return m_iCode
        End Get
        Set(ByVal Value As Integer)
            ' Set before showing; DoSelect_ and DoExclude_ overwrite it.
            m_iCode = Value
        End Set
    End Property

    ''' <summary>選んだ事業場コード</summary>
    Public ReadOnly Property CodePlace() As Integer
        Get
            Return m_iPlace
        End Get
    End Property

    ''' <summary>True:前回のカナ行を使わず全件から表示する</summary>
    Public WriteOnly Property NewView() As Boolean
        Set(ByVal Value As Boolean)
            m_bNewView = Value
        End Set
    End Property

    ''' <summary>True:F5 除外（コード 0）を選べる</summary>
    Public WriteOnly Property SelJ() As Boolean
        Set(ByVal Value As Boolean)
            m_bSelJ = Value
        End Set
    End Property

    ''' <summary>True:JWNET 加入者番号を一覧に表示する</summary>
    Public WriteOnly Property JwNetOn() As Boolean
        Set(ByVal Value As Boolean)
            m_bJwNet = Value
        End Set
    End Property

    ''' <summary>ユーザID</summary>
    Public WriteOnly Property SetUserID() As Integer
        Set(ByVal Value As Integer)
            ' Writes to the application-wide setting.
            My.Settings.UserID = Value
        End Set
    End Property

#End Region

#Region " イベント "

    Private Sub frmSelectKana_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The title uses m_iWeb directly.
        Text = SELKANA_TITLE & CWebUtl.SystemTitle(m_iWeb)

        ' Must run first, because the column visibility and LoadData_ both depend on the table and
        ' columns it chooses.
        SetType_()
        btnExclude.Visible = m_bSelJ
        colPlace.Visible = (m_sPlace <> "")
        colEdi.Visible = m_bJwNet

        Try
            ' On failure a message is shown, and m_dt is already an empty table, so ShowRows_
            ' leaves the list empty.
            LoadData_()
        Catch ex As Exception
            MessageBox.Show(ex.Message, SELKANA_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

        ' 表示するカナ行
        Dim iRow As Integer = -1
        ' The remembered kana row is shared by every instance of this form and kept per search
        ' type. NewView ignores it and shows all rows.
        If m_bNewView = False AndAlso m_oLastRow.ContainsKey(m_iType) Then
            iRow = m_oLastRow(m_iType)
        End If
        ShowRows_(iRow)

        ' 初期選択（絞込みに使ったコードは選ばない）
        If m_bNarrow = False AndAlso m_iCode > 0 Then
            ' If the preselected code is not in the remembered kana row, the form falls back to
            ' all rows and tries again. For example, with row "か" remembered, a company whose kana
            ' starts with "さ" is found only after showing all rows.
            If SelectCode_(m_iCode) = False AndAlso iRow <> -1 Then
                ShowRows_(-1)
                SelectCode_(m_iCode)
            End If
        End If

        Dim cFormPos As New CFormPos
        ' Without a saved position, the form is centred over its Owner.
        If cFormPos.Move(Me) = False Then
            cFormPos.CenterWindow(Me, Owner, 0, 0)
        End If
    End Sub

    Private Sub frmSelectKana_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim cFormPos As New CFormPos
        cFormPos.Save(Me)
    End Sub

    ''' <summary>
    ''' Enter は一覧の行送りより先にここで選択にする。F5 は除外。
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' This runs before the grid's own key handling, so Enter selects the current row instead
        ' of moving down a row.
        Select Case keyData
            Case Keys.Enter
                ' Enter becomes a selection only while the grid has focus. Elsewhere it falls
                ' through to the base handling.
                If ActiveControl Is dgvList Then
                    DoSelect_()
                    Return True
                End If
            Case Keys.F5
                ' F5 is consumed only when exclude is enabled. Otherwise it passes through.
                If m_bSelJ Then
                    DoExclude_()
                    Return True
                End If
        End Select
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    Private Sub btnKana_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        btnKanaA.Click, btnKanaKa.Click, btnKanaSa.Click, btnKanaTa.Click, btnKanaNa.Click,
        btnKanaHa.Click, btnKanaMa.Click, btnKanaYa.Click, btnKanaRa.Click, btnKanaWa.Click, btnAll.Click

        ' Tag はカナ行の番号（全件は -1）
        Dim iRow As Integer = CInt(CType(sender, Button).Tag)
        ' The choice is remembered even when it is -1 for all rows, so the next opening of this
        ' type starts the same way.
        m_oLastRow(m_iType) = iRow
        ShowRows_(iRow)
        ' The focus moves to the grid so Enter selects right away.
        dgvList.Focus()
    End Sub

    Private Sub dgvList_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvList.CellDoubleClick
        ' A header double-click has RowIndex -1 and is ignored.
        If e.RowIndex > -1 Then
            DoSelect_()
        End If
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        DoSelect_()
    End Sub

    Private Sub btnExclude_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExclude.Click
        DoExclude_()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' CodeName still returns whatever the caller set, so callers must check the dialog result.
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

#End Region

#Region " メソッド "

    ''' <summary>
    ''' 検索対象のマスタと列
    ''' </summary>
    Private Sub SetType_()
        Select Case m_iType
            ' Types without a place only list companies, and SetTable_ passes an empty place
            ' column for them.
            Case SelectKanaTypeNum.Haisyutu, SelectKanaTypeNum.tktTorokuImp, SelectKanaTypeNum.Kamoku, SelectKanaTypeNum.TYPAClient
                SetTable_("m01", "h_code", "", False)
            ' Place types that narrow by company and return the place code in CodeName.
            Case SelectKanaTypeNum.JyutaiCol
                SetTable_("m02", "h_code", "j_code", True)
            ' TYPA place type: lists every place, returns the company code in CodeName and the
            ' place code in CodePlace.
            Case SelectKanaTypeNum.TYPAClientPlace
                SetTable_("m02", "h_code", "j_code", False)
            Case SelectKanaTypeNum.Tcode, SelectKanaTypeNum.Jigyo, SelectKanaTypeNum.TYPACarry
                SetTable_("m03", "t_code", "", False)
            Case SelectKanaTypeNum.TJcode
                ' The place column is given with a full-width "ｊ". LoadData_ switches to the
                ' half-width name if the loaded table does not have it.
                SetTable_("m04", "t_code", "ｊ_code", True)
            Case SelectKanaTypeNum.CompCode, SelectKanaTypeNum.SScodeR04, SelectKanaTypeNum.Shisho, SelectKanaTypeNum.TYPASCarry
                SetTable_("m05", "s_code", "", False)
            Case SelectKanaTypeNum.SJcode, SelectKanaTypeNum.Sansho
                SetTable_("m06", "s_code", "j_code", True)
            Case SelectKanaTypeNum.TYPASCarryPlace
                SetTable_("m06", "s_code", "j_code", False)
            ' With no table, LoadData_ returns an empty table and the list stays empty.
            Case Else
                ' 対象のマスタなし（一覧は空）
                m_sTable = ""
        End Select
    End Sub

    Private Sub SetTable_(ByVal sTable As String, ByVal sCode As String, ByVal sPlace As String, ByVal bNarrow As Boolean)
        m_sTable = sTable
        m_sCode = sCode
        m_sPlace = sPlace
        m_bNarrow = bNarrow
        ' The two flags are always equal: only narrowing types return the place code in CodeName.
        m_bPlaceToCode = bNarrow
    End Sub

    ''' <summary>
    ''' マスタの読込み
    ''' </summary>
    Private Sub LoadData_()
        m_dt = New DataTable
        ' An unknown type leaves an empty table with no columns, which ShowRows_ treats as nothing
        ' to show.
        If m_sTable = "" Then Exit Sub

        Dim sSql As String = "SELECT * FROM ralbeto." & m_sTable
        ' Narrowing applies only when a positive code was given. Otherwise every row of the master
        ' is listed.
        If m_bNarrow AndAlso m_iCode > 0 Then
            sSql &= " WHERE " & m_sCode & " = @code"
        End If

        ' SqlDataAdapter.Fill opens and closes the connection itself, so no explicit Open is
        ' needed.
        Using cn As New SqlConnection(My.MySettings.Default.RALBETODataConnectionString)
            Using cmd As New SqlCommand(sSql, cn)
                cmd.Parameters.Add("@code", SqlDbType.Int).Value = m_iCode
                Using da As New SqlDataAdapter(cmd)
                    da.Fill(m_dt)
                End Using
            End Using
        End Using

        ' M04 の事業場コードは全角の「ｊ」で始まる列名
        If m_sPlace <> "" AndAlso m_dt.Columns.Contains(m_sPlace) = False Then
            m_sPlace = m_sPlace.Replace("ｊ", "j")
        End If
        ' Sorting by company code and then place code gives the grid a stable order through
        ' DefaultView.
        m_dt.DefaultView.Sort = "[" & m_sCode & "]" & If(m_sPlace <> "", ", [" & m_sPlace & "]", "")
    End Sub

    ''' <summary>
    ''' カナ行（-1 は全件）の行を一覧に表示する
    ''' </summary>
    Private Sub ShowRows_(ByVal iRow As Integer)
        dgvList.Rows.Clear()
        ' Exits when the table has no columns, either because the type has no master or because
        ' loading failed. The count label then keeps its previous text.
        If m_dt Is Nothing OrElse m_dt.Columns.Count = 0 Then Exit Sub

        ' The EDI number column is optional. Tables without it show an empty cell.
        Dim bEdi As Boolean = m_dt.Columns.Contains("EDI_NO")
        For Each drv As DataRowView In m_dt.DefaultView
            Dim sKana As String = Str_(drv.Row, "kana")
            ' With -1 every row is listed. Otherwise a row appears only if its kana starts in the
            ' chosen row, so rows with blank or unclassifiable kana appear only under "all".
            If iRow = -1 OrElse KanaRow_(sKana) = iRow Then
                ' The cell order must match the grid's column order: code, place, kana, name,
                ' joined address, and EDI number.
                dgvList.Rows.Add(
                    drv(m_sCode),
                    If(m_sPlace <> "", drv(m_sPlace), Nothing),
                    sKana,
                    Str_(drv.Row, "name"),
                    Str_(drv.Row, "adr1") & Str_(drv.Row, "adr2"),
                    If(bEdi, Str_(drv.Row, "EDI_NO"), ""))
            End If
        Next
        lblCount.Text = dgvList.Rows.Count.ToString & " 件"
    End Sub

    ''' <summary>
    ''' 一覧で戻り値のコードが iCode の行を選ぶ
    ''' </summary>
    Private Function SelectCode_(ByVal iCode As Integer) As Boolean
        ' Compares the company-code column. For TYPA place types this selects the first place of
        ' that company in sort order.
        For Each r As DataGridViewRow In dgvList.Rows
            If CInt(r.Cells(colCode.Index).Value) = iCode Then
                ' Setting CurrentCell also moves the selection and scrolls to the row, so Enter
                ' and the select button act on it.
                dgvList.CurrentCell = r.Cells(colCode.Index)
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' 選択行のコードを返して閉じる
    ''' </summary>
    Private Sub DoSelect_()
        ' An empty list has no current row, so select does nothing and the form stays open.
        If dgvList.CurrentRow Is Nothing Then Exit Sub

        Dim r As DataGridViewRow = dgvList.CurrentRow
        Dim iCode As Integer = CInt(r.Cells(colCode.Index).Value)
        Dim iPlace As Integer = 0
        If m_sPlace <> "" Then
            iPlace = CInt(r.Cells(colPlace.Index).Value)
        End If

        ' For example, a JyutaiCol row with h_code 5 and j_code 2 returns CodeName 2, while a
        ' TYPAClientPlace row returns CodeName 5. Both give CodePlace 2.
        If m_bPlaceToCode Then
            m_iCode = iPlace
        Else
            m_iCode = iCode
        End If
        m_iPlace = iPlace

        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

    ''' <summary>
    ''' 除外（コード 0）を返して閉じる
    ''' </summary>
    Private Sub DoExclude_()
        ' Exclude returns OK with both codes set to 0, the value the callers' combos hold as the
        ' blank item.
        m_iCode = 0
        m_iPlace = 0
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

    ''' <summary>
    ''' フリガナの先頭文字の五十音の行（0:あ … 9:わ、該当なし -1）
    ''' </summary>
    Private Shared Function KanaRow_(ByVal sKana As String) As Integer
        ' Null or empty kana belongs to no row.
        If String.IsNullOrEmpty(sKana) Then Return -1

        ' PadRight(1) turns all-space kana into a single space, which matches no row and gives -1.
        Dim c As Char = sKana.Trim().PadRight(1)(0)
        ' Full-width katakana lie 0x60 above hiragana, so "カ" becomes "か" and falls in row 1. "ヵ"
        ' and "ヶ" map outside KANA_ROWS and give -1.
        If c >= "ァ"c AndAlso c <= "ヶ"c Then
            ' 全角カタカナ → ひらがな
            c = ChrW(AscW(c) - &H60)
        ElseIf HAN_KANA.IndexOf(c) >= 0 Then
            ' Half-width kana are mapped through the parallel strings. "ｰ" maps to "ー", which is
            ' in no row.
            c = HAN_HIRA(HAN_KANA.IndexOf(c))
        End If

        ' The index of the row string that contains the character is the row number, from 0 for
        ' "あ" to 9 for "わ".
        For i As Integer = 0 To KANA_ROWS.Length - 1
            If KANA_ROWS(i).IndexOf(c) >= 0 Then Return i
        Next
        Return -1
    End Function

    Private Shared Function Str_(ByVal dr As DataRow, ByVal sCol As String) As String
        ' A missing column or DBNull reads as "", so masters that lack a column still fill the
        ' grid.
        If dr.Table.Columns.Contains(sCol) = False OrElse IsDBNull(dr(sCol)) Then Return ""
        Return dr(sCol).ToString.Trim
    End Function

#End Region

End Class
