Option Explicit On

Imports System.Data.SqlClient
Imports System.Windows.Forms

''' <summary>
''' 廃棄物名称検索画面。名称（M102）を文字で絞り込んで選び、種類と名称のコードを返す。
''' </summary>
''' <remarks>
''' CheckDisp reads the names before the dialog is shown and says whether there is anything to
''' choose. With SetFreeKidou 0 only the names of Kind_code are listed (every name when Kind_code is
''' 0 or less); any other value lists the names of every kind.
''' </remarks>
Public Class frmM102_Search

    '===============================================================================
    '   定数
    '===============================================================================
    Private Const M102SEARCH_TITLE As String = "廃棄物名称検索"

    '===============================================================================
    '   変数定義
    '===============================================================================
    Private m_iFree As Integer = 0                      ' 起動区分（0:種類を固定）
    Private m_iKind As Integer = 0                      ' 種類コード
    Private m_iName As Integer = 0                      ' 名称コード
    ''' <summary>
    ''' Load resets this to True each time the form opens, and only DoSelect_ sets it False.
    ''' </summary>
    Private m_bCancel As Boolean = True                 ' True:選ばずに閉じた
    ''' <summary>
    ''' Holds the rows read by CheckDisp. ShowRows_ filters this table in memory, so typing in the
    ''' search box never queries the database again.
    ''' </summary>
    Private m_dt As DataTable = Nothing

#Region " プロパティ "

    ''' <summary>起動区分（0:Kind_code の名称だけ、それ以外:全種類）</summary>
    Public WriteOnly Property SetFreeKidou() As Integer
        Set(ByVal Value As Integer)
            m_iFree = Value
        End Set
    End Property

    ''' <summary>種類コード（設定：検索する種類、取得：選んだ種類）</summary>
    Public Property Kind_code() As Integer
        Get
            Return m_iKind
        End Get
        Set(ByVal Value As Integer)
            m_iKind = Value
        End Set
    End Property

    ''' <summary>選んだ名称コード</summary>
    Public ReadOnly Property Name_code() As Integer
        Get
            Return m_iName
        End Get
    End Property

    ''' <summary>True:選ばずに閉じた</summary>
    Public ReadOnly Property Cancel() As Boolean
        Get
            Return m_bCancel
        End Get
    End Property

#End Region

    ''' <summary>
    ''' 名称を読み込み、選べる名称があるかを返す
    ''' </summary>
    ''' <returns>False:該当なし（メッセージを表示済み）</returns>
    Public Function CheckDisp() As Boolean
        ' The LEFT JOIN keeps names whose kind has no m101 row; their kind_name is null, and
        ' ShowRows_ shows it as an empty string.
        Dim sSql As String = "SELECT m102.kind_code, m101.name AS kind_name, m102.name_code, m102.name" &
                             " FROM ralbeto.m102 LEFT JOIN ralbeto.m101 ON m101.kind_code = m102.kind_code"
        ' Example: SetFreeKidou 0 with Kind_code 3 adds the WHERE clause, while SetFreeKidou 1
        ' with Kind_code 3 does not, so the names of every kind are read.
        If m_iFree = 0 AndAlso m_iKind > 0 Then
            sSql &= " WHERE m102.kind_code = @kind"
        End If
        sSql &= " ORDER BY m102.kind_code, m102.name_code"

        ' A fresh table on each call replaces earlier results. It is assigned before the query, so
        ' Load sees a table that is not Nothing even after a failure and does not query again.
        m_dt = New DataTable
        Try
            Using cn As New SqlConnection(My.MySettings.Default.RALBETODataConnectionString)
                Using cmd As New SqlCommand(sSql, cn)
                    If sSql.Contains("@kind") Then
                        cmd.Parameters.Add("@kind", SqlDbType.Int).Value = m_iKind
                    End If
                    Using da As New SqlDataAdapter(cmd)
                        da.Fill(m_dt)
                    End Using
                End Using
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, M102SEARCH_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' Returns before the empty-result check, so a failed read shows only the error
            ' message.
            Return False
        End Try

        ' An empty result still leaves m_dt set; if the caller shows the dialog anyway, it opens
        ' with an empty list.
        If m_dt.Rows.Count = 0 Then
            MessageBox.Show("該当する廃棄物名称がありません。", M102SEARCH_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If
        Return True
    End Function

#Region " イベント "

    Private Sub frmM102_Search_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reset here so that a reused instance reports Cancel True and name code 0 until the user
        ' picks a row.
        m_bCancel = True
        m_iName = 0
        ' CheckDisp runs here only when the caller did not call it first. Its result is ignored
        ' here, but its messages still appear.
        If m_dt Is Nothing Then
            CheckDisp()
        End If
        ShowRows_()

        ' StartPosition は呼出し側の指定（CenterParent）に従う
        If StartPosition <> FormStartPosition.CenterParent Then
            Dim cFormPos As New CFormPos
            If cFormPos.Move(Me) = False Then
                cFormPos.CenterWindow(Me, Owner, 0, 0)
            End If
        End If
        ' Focus starts in the search box, so typing filters at once, and Enter and Down are
        ' handled through ProcessCmdKey.
        ActiveControl = txtFind
    End Sub

    Private Sub txtFind_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFind.TextChanged
        ' Each change of the text rebuilds the list from m_dt.
        ShowRows_()
    End Sub

    Private Sub dgvList_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvList.CellDoubleClick
        ' RowIndex -1 is the header row, which does not select.
        If e.RowIndex > -1 Then
            DoSelect_()
        End If
    End Sub

    ''' <summary>
    ''' 一覧または検索文字での Enter は選択、↓ は一覧へ
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Enter in the search box takes whatever row is current in the list. Returning True stops
        ' the key from going on to the control.
        If keyData = Keys.Enter AndAlso (ActiveControl Is dgvList OrElse ActiveControl Is txtFind) Then
            DoSelect_()
            Return True
        End If
        ' Down moves focus from the search box into the list without changing the search text.
        If keyData = Keys.Down AndAlso ActiveControl Is txtFind Then
            dgvList.Focus()
            Return True
        End If
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        DoSelect_()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing here leaves Cancel True and Name_code at the 0 set by Load, so the caller can
        ' tell that nothing was chosen.
        m_bCancel = True
        Close()
    End Sub

#End Region

#Region " メソッド "

    ''' <summary>
    ''' 名称に検索文字を含む行を一覧に表示する
    ''' </summary>
    Private Sub ShowRows_()
        dgvList.Rows.Clear()
        If m_dt Is Nothing Then Exit Sub

        ' Leading and trailing spaces in the search text are ignored.
        Dim sFind As String = txtFind.Text.Trim
        For Each dr As DataRow In m_dt.Rows
            Dim sName As String = If(IsDBNull(dr("name")), "", dr("name").ToString)
            ' Case-insensitive substring match under the current culture; an empty search shows
            ' every loaded row. Example: the search "ab" keeps "Cab" and "ABC" but not "ba".
            If sFind = "" OrElse sName.IndexOf(sFind, StringComparison.CurrentCultureIgnoreCase) >= 0 Then
                ' Rows.Add fills columns by position, so the grid must hold kind code, kind name,
                ' name code and name in that order for DoSelect_ to read colKindCode and
                ' colNameCode.
                dgvList.Rows.Add(dr("kind_code"), If(IsDBNull(dr("kind_name")), "", dr("kind_name")), dr("name_code"), sName)
            End If
        Next
    End Sub

    ''' <summary>
    ''' 選んだ名称を返して閉じる
    ''' </summary>
    Private Sub DoSelect_()
        ' When the filter leaves no rows there is no current row, so Enter or Select does nothing
        ' and the dialog stays open.
        If dgvList.CurrentRow Is Nothing Then Exit Sub

        ' Kind_code is overwritten with the chosen row's kind, which in all-kinds mode may differ
        ' from the kind passed in.
        m_iKind = CInt(dgvList.CurrentRow.Cells(colKindCode.Index).Value)
        m_iName = CInt(dgvList.CurrentRow.Cells(colNameCode.Index).Value)
        m_bCancel = False

        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

#End Region

End Class
