Option Explicit On

Imports System.Data.SqlClient
Imports System.Windows.Forms

''' <summary>
''' 種類・名称検索画面。廃棄物の種類（M101）を選び、その名称（M102）を選んで返す。
''' </summary>
Public Class frmKing_FindItem

    '===============================================================================
    '   定数
    '===============================================================================
    Private Const FINDITEM_TITLE As String = "種類・名称検索"

    '===============================================================================
    '   変数定義
    '===============================================================================
    Private m_iKind As Integer = 0                      ' 種類コード
    Private m_iName As Integer = 0                      ' 名称コード
    ''' <summary>
    ''' Stays False while Load fills the kind grid, so the SelectionChanged events raised by adding
    ''' rows and moving the current cell do not each run ShowName_; Load sets it True and then runs
    ''' ShowName_ once.
    ''' </summary>
    Private m_bOpen As Boolean = False                  ' 画面起動中フラグ

#Region " プロパティ "

    ''' <summary>種類コード（設定：初期選択、取得：選んだ種類）</summary>
    Public Property KindCode() As Integer
        Get
            ' Only DoSelect_ writes m_iKind after the caller sets it, so when the dialog is closed
            ' without choosing, this still returns the preset value.
            Return m_iKind
        End Get
        Set(ByVal Value As Integer)
            m_iKind = Value
        End Set
    End Property

    ''' <summary>選んだ名称コード</summary>
    Public ReadOnly Property NameCode() As Integer
        Get
            ' Stays at its initial 0 unless DoSelect_ ran, and DoSelect_ also sets 0 when no name
            ' row was current.
            Return m_iName
        End Get
    End Property

#End Region

#Region " イベント "

    Private Sub frmKing_FindItem_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        m_bOpen = False

        Try
            ' 種類の一覧
            For Each dr As DataRow In GetRows_("SELECT kind_code, name FROM ralbeto.m101 ORDER BY kind_code", 0).Rows
                ' Rows.Add fills columns by position, so the code column must be the first column
                ' for ShowName_ and DoSelect_ to read it back through colKindCode. A null name is
                ' shown as an empty string.
                dgvKind.Rows.Add(dr("kind_code"), If(IsDBNull(dr("name")), "", dr("name")))
                ' Makes the row whose code equals the preset KindCode current; if no row matches,
                ' this line never runs.
                If CInt(dr("kind_code")) = m_iKind Then
                    dgvKind.CurrentCell = dgvKind.Rows(dgvKind.Rows.Count - 1).Cells(0)
                End If
            Next
        Catch ex As Exception
            ' After a failed query the dialog still opens, showing whatever kind rows were added
            ' before the error.
            MessageBox.Show(ex.Message, FINDITEM_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

        m_bOpen = True
        ShowName_()

        Dim cFormPos As New CFormPos
        ' When CFormPos.Move returns False, the dialog is centred on its owner instead.
        If cFormPos.Move(Me) = False Then
            cFormPos.CenterWindow(Me, Owner, 0, 0)
        End If
    End Sub

    Private Sub frmKing_FindItem_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim cFormPos As New CFormPos
        cFormPos.Save(Me)
    End Sub

    Private Sub dgvKind_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvKind.SelectionChanged
        If m_bOpen Then
            ShowName_()
        End If
    End Sub

    Private Sub dgvName_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvName.CellDoubleClick
        ' RowIndex -1 is the column header row, so double-clicking a header does not select
        ' anything.
        If e.RowIndex > -1 Then
            DoSelect_()
        End If
    End Sub

    ''' <summary>
    ''' 名称一覧での Enter は選択
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Returning True consumes Enter, so the grid does not move to the next row before
        ' DoSelect_ reads CurrentRow. Enter on any other control keeps its usual handling.
        If keyData = Keys.Enter AndAlso ActiveControl Is dgvName Then
            DoSelect_()
            Return True
        End If
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        DoSelect_()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

#End Region

#Region " メソッド "

    ''' <summary>
    ''' 選択中の種類の名称を一覧に表示する
    ''' </summary>
    Private Sub ShowName_()
        dgvName.Rows.Clear()
        ' With no current kind row, the name grid is left empty.
        If dgvKind.CurrentRow Is Nothing Then Exit Sub

        Try
            Dim iKind As Integer = CInt(dgvKind.CurrentRow.Cells(colKindCode.Index).Value)
            ' iKind is bound to @kind inside GetRows_. Name rows are added in name_code order,
            ' with null names shown as empty strings.
            For Each dr As DataRow In GetRows_("SELECT name_code, name FROM ralbeto.m102 WHERE kind_code = @kind ORDER BY name_code", iKind).Rows
                dgvName.Rows.Add(dr("name_code"), If(IsDBNull(dr("name")), "", dr("name")))
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, FINDITEM_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' 選んだ種類と名称を返して閉じる（名称が無い種類は名称コード 0）
    ''' </summary>
    Private Sub DoSelect_()
        If dgvKind.CurrentRow Is Nothing Then Exit Sub

        m_iKind = CInt(dgvKind.CurrentRow.Cells(colKindCode.Index).Value)
        If dgvName.CurrentRow Is Nothing Then
            ' A kind with no names, or no current name row, returns name code 0 together with the
            ' chosen kind, and the dialog still closes with OK.
            m_iName = 0
        Else
            m_iName = CInt(dgvName.CurrentRow.Cells(colNameCode.Index).Value)
        End If

        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Shared Function GetRows_(ByVal sSql As String, ByVal iKind As Integer) As DataTable
        Dim dt As New DataTable
        Using cn As New SqlConnection(My.MySettings.Default.RALBETODataConnectionString)
            Using cmd As New SqlCommand(sSql, cn)
                ' The parameter is added only when the SQL text mentions @kind, so the m101 query
                ' in Load ignores the 0 passed to it.
                If sSql.Contains("@kind") Then
                    cmd.Parameters.Add("@kind", SqlDbType.Int).Value = iKind
                End If
                Using da As New SqlDataAdapter(cmd)
                    ' Fill opens and closes the connection itself. Exceptions are not caught here;
                    ' they reach the caller, which shows them in a message box.
                    da.Fill(dt)
                End Using
            End Using
        End Using
        Return dt
    End Function

#End Region

End Class
