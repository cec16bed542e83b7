' Keeps the rows of the dgvManiR18, R19, R04, R13 and R02 grids in step with the Combo controls
' used to edit their code and name cells. Each SelectedIndexChanged handler takes the grid's
' current row, lets ComboSelectedIndexChanged_ or its Ex variant update a pair of cells from the
' combo, reads the row key, and passes the cell values to the matching EditRxx_ routine. Parent
' combos then clear the shared m_bIndex flag, rebuild the child combo's list through a
' ComboDataSourceChange routine, and set the flag again, so the child's own handler stays quiet
' during the reload. Validating handlers replay the change handler and keep focus while the text
' matches no list item. KeyDown handlers start a kana lookup on the K key.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Data.SqlClient
Imports Cls_WebData
Imports GrapeCity.Win.Input
Imports RALBETO_Data
Imports RALBETO_KingCommon
Imports RALBETO_Select

Partial Public Class frmWebDownload
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' 排他用コンボボックス値変更チェック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbScd_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles _
        cmbScd.Validating
        ' The sender is cast to Combo, so these handlers assume they are wired only to Combo
        ' controls. A hidden combo is not checked at all, and focus can leave it whatever its text
        ' is.
        Dim c As Combo = CType(sender, Combo)
        If c.Visible = False Then
            Exit Sub
        End If
        ' Replays the change handler, passing the CancelEventArgs as its EventArgs. This refreshes
        ' the row cells from the combo's current state even when no SelectedIndexChanged event
        ' fired before focus left.
        Call cmbScd_SelectedIndexChanged(c, e)
        ' Empty text is always accepted. Non-empty text with SelectedIndex -1 means the typed text
        ' matches none of the list items.
        If c.Text <> "" Then
            If c.SelectedIndex = -1 Then
                Call TipMsg.Show(c, m_comboErrInfo)
                ' Cancelling keeps focus in the combo until the user picks a listed item or clears
                ' the text. The tip shows whatever m_comboErrInfo holds.
                e.Cancel = True
            Else
            End If
        End If
    End Sub

    ''' <summary>
    ''' キーダウン小分類コード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>KANAのみ対応</remarks>
    Private Sub cmbSJcd_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles _
        cmbSJcd.KeyDown
        ' Only the K key is acted on. Every other key passes through untouched, and e.Handled is
        ' never set.
        Dim cmb As Combo = DirectCast(sender, Combo)

        Dim iValue As Integer = 0    '大項目コード

        Select Case e.KeyCode

            Case Keys.K
                '選択されたらカナコードの入力
                If dgvManiR18.CurrentRow Is Nothing = False Then
                    ' The parent code is read from the db_ScodeR18 cell of the current row. When
                    ' the cell text is not an integer, TryParse leaves iValue at 0, and that 0 is
                    ' passed on.
                    Integer.TryParse(dgvManiR18.Item("db_ScodeR18", dgvManiR18.CurrentRow.Index).Value.ToString, iValue)
                    ' DoFindKana_ gets the combo, the kind SJcode and the parsed parent code. For
                    ' example, a row whose db_ScodeR18 holds "12" passes 12, and a blank cell
                    ' passes 0.
                    Call DoFindKana_(cmb, SelectKanaTypeNum.SJcode, iValue)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' 構造種別
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbSJcd_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        cmbSJcd.SelectedIndexChanged
        ' Both flags must be True. m_bIndex is cleared by parent handlers while they replace a
        ' child combo's list, so index changes caused by that reload are not written to the row.
        If m_bOpen = False OrElse m_bIndex = False Then Exit Sub

        ' With no current row there is no target for the edit, so the change is dropped.
        If dgvManiR18.CurrentRow Is Nothing = False Then
            ' f and g name the code and name columns of the row. They are handed to
            ' ComboSelectedIndexChangedEx_ as the cells cl and clName. Below, their "R18" suffix
            ' is stripped to form the field names for EditR18Ex_.
            Dim f As String = "db_SJcodeR18", g As String = "db_SJnameR18"
            Dim r As DataGridViewRow = dgvManiR18.Rows(dgvManiR18.CurrentRow.Index)
            Dim cmb As Combo = CType(sender, Combo)
            Dim cl As DataGridViewCell = r.Cells(f)
            Dim clName As DataGridViewCell = r.Cells(g)
            Dim iNum As Integer = 0

            ' The visibility test comes after the row lookup. Index changes made while the combo
            ' is hidden leave the row untouched.
            If cmb.Visible = False Then Exit Sub

            'コードの値を名称に変換
            Call ComboSelectedIndexChangedEx_(cmb, cl, clName)

            'コードの値を名称に変換したら更新する
            Integer.TryParse(r.Cells(WEBDOWN_KEY_R18).Value.ToString, iNum)
            ' iNum is the row key from the WEBDOWN_KEY_R18 column, or 0 when that text is not an
            ' integer. "db_SJcodeR18" becomes "db_SJcode" and "db_SJnameR18" becomes "db_SJname".
            ' The cell values are read after ComboSelectedIndexChangedEx_ has run, so EditR18Ex_
            ' receives the updated pair.
            Call EditR18Ex_(iNum, f.Replace("R18", ""), g.Replace("R18", ""), cl.Value, clName.Value, r, cmb)
        End If
    End Sub

    ''' <summary>
    ''' Same leave check as cmbScd. It replays cmbSJcd_SelectedIndexChanged first, then refuses the
    ''' leave if the text matches no item.
    ''' </summary>
    Private Sub cmbSJcd_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbSJcd.Validating
        Dim c As Combo = CType(sender, Combo)
        If c.Visible = False Then
            Exit Sub
        End If
        Call cmbSJcd_SelectedIndexChanged(c, e)
        If c.Text <> "" Then
            If c.SelectedIndex = -1 Then
                Call TipMsg.Show(c, m_comboErrInfo)
                e.Cancel = True
            Else

            End If
        End If
    End Sub

    ''' <summary>
    ''' 構造種別
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbKind_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        cmbKind.SelectedIndexChanged
        ' Parent of cmbName. It writes its own kind code and name, then rebuilds cmbName's list
        ' for the same row and key.
        If m_bOpen = False OrElse m_bIndex = False Then Exit Sub

        If dgvManiR18.CurrentRow Is Nothing = False Then
            Dim f As String = "db_KindCodeR18", g As String = "db_KindNameR18"
            Dim r As DataGridViewRow = dgvManiR18.Rows(dgvManiR18.CurrentRow.Index)
            Dim cmb As Combo = CType(sender, Combo)
            Dim cl As DataGridViewCell = r.Cells(f)
            Dim clName As DataGridViewCell = r.Cells(g)
            Dim iNum As Integer = 0

            If cmb.Visible = False Then Exit Sub

            'コードの値を名称に変換
            Call ComboSelectedIndexChangedEx_(cmb, cl, clName)

            'コードの値を名称に変換したら更新する
            Integer.TryParse(r.Cells(WEBDOWN_KEY_R18).Value.ToString, iNum)
            ' The fields passed become "db_KindCode" and "db_KindName". The key is kept in iNum
            ' for the child reload below.
            Call EditR18Ex_(iNum, f.Replace("R18", ""), g.Replace("R18", ""), cl.Value, clName.Value, r, cmb)

            ' Cleared before the child list is replaced, because swapping the data source can move
            ' cmbName's SelectedIndex. With the flag False, cmbName_SelectedIndexChanged returns
            ' at once instead of writing a name that belonged to the old list.
            m_bIndex = False

            '名称
            f = "db_NameCodeR18"
            ' f and g are reused for the child's pair, db_NameCodeR18 and db_NameNameR18. cl and
            ' clName are rebound to those cells of the same row. ComboDataSourceChangeR18Ex_ then
            ' gets the grid, cmbName, the row, both cells, both column names and the row key.
            g = "db_NameNameR18"
            cl = r.Cells(f)
            clName = r.Cells(g)

            'データソース変更
            Call ComboDataSourceChangeR18Ex_(dgvManiR18, cmbName, r, cl, clName, f, g, iNum)

            ' Set back only after the reload returns. If ComboDataSourceChangeR18Ex_ throws, the
            ' flag stays False, and every handler in this file that checks it keeps returning
            ' early.
            m_bIndex = True


        End If
    End Sub

    ''' <summary>
    ''' Replaying cmbKind_SelectedIndexChanged here also rebuilds cmbName's list. So each time
    ''' cmbKind loses focus while visible, the child list is reloaded, not only the kind cells
    ''' rewritten.
    ''' </summary>
    Private Sub cmbKind_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbKind.Validating
        Dim c As Combo = CType(sender, Combo)
        If c.Visible = False Then
            Exit Sub
        End If
        Call cmbKind_SelectedIndexChanged(c, e)
        If c.Text <> "" Then
            If c.SelectedIndex = -1 Then
                Call TipMsg.Show(c, m_comboErrInfo)
                e.Cancel = True
            Else

            End If
        End If
    End Sub

    ''' <summary>
    ''' キーダウン名称
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>KANAのみ対応</remarks>
    Private Sub cmbName_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles _
        cmbName.KeyDown

        '一覧選択中は処理終了
        If m_bEnv = False Then
            Exit Sub
        End If

        Dim cmb As Combo = DirectCast(sender, Combo)

        Select Case e.KeyCode
            Case Keys.K
                '未入力じゃなければ前回値にもどす為、処理終了
                If dgvManiR18.CurrentRow Is Nothing = False Then
                    ' Both codes are taken from the row, not the combo. db_KindCodeR18 is the kind
                    ' and db_NameCodeR18 the current name code. IsNumeric guards each CInt, so an
                    ' empty or non-numeric cell leaves its value at 0.
                    Dim r As DataGridViewRow = dgvManiR18.Rows(dgvManiR18.CurrentRow.Index)
                    Dim idat As Integer = 0
                    Dim inam As Integer = 0
                    If IsNumeric(r.Cells("db_KindCodeR18").Value) = True Then
                        idat = CInt(r.Cells("db_KindCodeR18").Value.ToString)
                    End If
                    If IsNumeric(r.Cells("db_NameCodeR18").Value) = True Then
                        inam = CInt(r.Cells("db_NameCodeR18").Value.ToString)
                    End If
                    ' With a kind code of 0, from an empty cell or non-numeric text, no lookup
                    ' runs and the key press changes nothing.
                    If idat > 0 Then
                        ' DoFindKind_ gets the row, both codes and True. A True result moves the
                        ' combo to the list entry whose text equals inam as it stands after the
                        ' call.
                        If DoFindKind_(r, idat, inam, True) = True Then
                            ' The index returned by FindStringExact is assigned as is. What the
                            ' combo shows therefore depends on whether an item's text equals
                            ' inam's digits, such as "5" for a name code of 5.
                            Dim iindex As Integer = cmb.FindStringExact(inam.ToString)
                            cmb.SelectedIndex = iindex
                        Else
                            ' When the lookup returns False, the combo text is set back to the
                            ' code held in the row, or to an empty string when that cell is
                            ' Nothing. For example, a row holding 5 puts "5" back in the text.
                            If r.Cells("db_NameCodeR18").Value Is Nothing = False Then
                                cmb.Text = r.Cells("db_NameCodeR18").Value.ToString
                            Else
                                cmb.Text = ""
                            End If
                        End If
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' 構造種別
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        cmbName.SelectedIndexChanged
        ' Runs only with m_bIndex True, so it stays silent while cmbKind is rebuilding this
        ' combo's list.
        If m_bOpen = False OrElse m_bIndex = False Then Exit Sub

        If dgvManiR18.CurrentRow Is Nothing = False Then
            ' Code column first, then name, as with the other Ex handlers. cmbName2 below edits
            ' the same two columns in the reverse order.
            Dim f As String = "db_NameCodeR18", g As String = "db_NameNameR18"
            Dim r As DataGridViewRow = dgvManiR18.Rows(dgvManiR18.CurrentRow.Index)
            Dim cmb As Combo = CType(sender, Combo)
            Dim cl As DataGridViewCell = r.Cells(f)
            Dim clName As DataGridViewCell = r.Cells(g)
            Dim iNum As Integer = 0

            If cmb.Visible = False Then Exit Sub

            'コードの値を名称に変換
            Call ComboSelectedIndexChangedEx_(cmb, cl, clName)

            'コードの値を名称に変換したら更新する
            Integer.TryParse(r.Cells(WEBDOWN_KEY_R18).Value.ToString, iNum)
            Call EditR18Ex_(iNum, f.Replace("R18", ""), g.Replace("R18", ""), cl.Value, clName.Value, r, cmb)
        End If
    End Sub

    ''' <summary>
    ''' Replays cmbName_SelectedIndexChanged, then refuses the leave when the text matches no list
    ''' item.
    ''' </summary>
    Private Sub cmbName_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbName.Validating
        Dim c As Combo = CType(sender, Combo)
        If c.Visible = False Then
            Exit Sub
        End If
        Call cmbName_SelectedIndexChanged(c, e)
        If c.Text <> "" Then
            If c.SelectedIndex = -1 Then
                Call TipMsg.Show(c, m_comboErrInfo)
                e.Cancel = True
            Else

            End If
        End If
    End Sub

    ''' <summary>
    ''' 単位
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbName2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        cmbName2.SelectedIndexChanged
        ' Edits the same db_NameCode and db_NameName columns as cmbName, but through the helpers
        ' without the Ex suffix and with the column order reversed.
        If m_bOpen = False OrElse m_bIndex = False Then Exit Sub

        If dgvManiR18.CurrentRow Is Nothing = False Then
            ' The name column comes first here, so ComboSelectedIndexChanged_ gets the name cell
            ' as cl and the code cell as clName. EditR18_ receives "db_NameName" and then
            ' "db_NameCode". Every handler in this file that uses the helpers without Ex puts the
            ' name column first.
            Dim f As String = "db_NameNameR18", g As String = "db_NameCodeR18"
            Dim r As DataGridViewRow = dgvManiR18.Rows(dgvManiR18.CurrentRow.Index)
            Dim cmb As Combo = CType(sender, Combo)
            Dim cl As DataGridViewCell = r.Cells(f)
            Dim clName As DataGridViewCell = r.Cells(g)
            Dim iNum As Integer = 0

            If cmb.Visible = False Then Exit Sub

            'コードの値を名称に変換
            Call ComboSelectedIndexChanged_(cmb, cl, clName)

            'コードの値を名称に変換したら更新する
            Integer.TryParse(r.Cells(WEBDOWN_KEY_R18).Value.ToString, iNum)
            ' cl.Value is the name cell and clName.Value the code cell, matching the order of the
            ' field names passed before them.
            Call EditR18_(iNum, f.Replace("R18", ""), g.Replace("R18", ""), cl.Value, clName.Value, r, cmb)
        End If
    End Sub

    ''' <summary>
    ''' Replays cmbName2_SelectedIndexChanged, then blocks the leave for text outside the list.
    ''' </summary>
    Private Sub cmbName2_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbName2.Validating
        Dim c As Combo = CType(sender, Combo)
        If c.Visible = False Then
            Exit Sub
        End If
        Call cmbName2_SelectedIndexChanged(c, e)
        If c.Text <> "" Then
            If c.SelectedIndex = -1 Then
                Call TipMsg.Show(c, m_comboErrInfo)
                e.Cancel = True
            Else

            End If
        End If
    End Sub

    ''' <summary>
    ''' 単位
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbUn_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        cmbUn.SelectedIndexChanged
        ' Same flow as cmbName2, on the db_UnName and db_UnCode columns.
        If m_bOpen = False OrElse m_bIndex = False Then Exit Sub

        If dgvManiR18.CurrentRow Is Nothing = False Then
            ' "db_UnNameR18" strips to "db_UnName" and "db_UnCodeR18" to "db_UnCode". Replace is
            ' case-sensitive and only removes the exact text "R18".
            Dim f As String = "db_UnNameR18", g As String = "db_UnCodeR18"
            Dim r As DataGridViewRow = dgvManiR18.Rows(dgvManiR18.CurrentRow.Index)
            Dim cmb As Combo = CType(sender, Combo)
            Dim cl As DataGridViewCell = r.Cells(f)
            Dim clName As DataGridViewCell = r.Cells(g)
            Dim iNum As Integer = 0

            If cmb.Visible = False Then Exit Sub

            'コードの値を名称に変換
            Call ComboSelectedIndexChanged_(cmb, cl, clName)

            'コードの値を名称に変換したら更新する
            Integer.TryParse(r.Cells(WEBDOWN_KEY_R18).Value.ToString, iNum)
            Call EditR18_(iNum, f.Replace("R18", ""), g.Replace("R18", ""), cl.Value, clName.Value, r, cmb)
        End If
    End Sub

    ''' <summary>
    ''' 付加機能
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbFg_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        cmbFg.SelectedIndexChanged
        ' Same flow as cmbUn, on the db_FgName and db_FgCode columns.
        If m_bOpen = False OrElse m_bIndex = False Then Exit Sub

        If dgvManiR18.CurrentRow Is Nothing = False Then
            ' Name column first. After stripping, EditR18_ receives "db_FgName" and "db_FgCode".
            Dim f As String = "db_FgNameR18", g As String = "db_FgCodeR18"
            Dim r As DataGridViewRow = dgvManiR18.Rows(dgvManiR18.CurrentRow.Index)
            Dim cmb As Combo = CType(sender, Combo)
            Dim cl As DataGridViewCell = r.Cells(f)
            Dim clName As DataGridViewCell = r.Cells(g)
            Dim iNum As Integer = 0

            If cmb.Visible = False Then Exit Sub

            'コードの値を名称に変換
            Call ComboSelectedIndexChanged_(cmb, cl, clName)

            'コードの値を名称に変換したら更新する
            Integer.TryParse(r.Cells(WEBDOWN_KEY_R18).Value.ToString, iNum)
            Call EditR18_(iNum, f.Replace("R18", ""), g.Replace("R18", ""), cl.Value, clName.Value, r, cmb)
        End If
    End Sub

    ''' <summary>
    ''' 小分類
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbCo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        cmbCo.SelectedIndexChanged
        ' Parent of cmbSh, using the helpers without Ex. It writes its own pair, then reloads
        ' cmbSh's list for the row.
        If m_bOpen = False OrElse m_bIndex = False Then Exit Sub

        If dgvManiR18.CurrentRow Is Nothing = False Then
            Dim f As String = "db_CoNameR18", g As String = "db_CoCodeR18"
            Dim r As DataGridViewRow = dgvManiR18.Rows(dgvManiR18.CurrentRow.Index)
            Dim cmb As Combo = CType(sender, Combo)
            Dim cl As DataGridViewCell = r.Cells(f)
            Dim clName As DataGridViewCell = r.Cells(g)
            Dim iNum As Integer = 0

            If cmb.Visible = False Then Exit Sub

            'コードの値を名称に変換
            Call ComboSelectedIndexChanged_(cmb, cl, clName)

            'コードの値を名称に変換したら更新する
            Integer.TryParse(r.Cells(WEBDOWN_KEY_R18).Value.ToString, iNum)
            ' The fields passed become "db_CoName" and "db_CoCode". iNum stays in scope as the key
            ' for the child reload.
            Call EditR18_(iNum, f.Replace("R18", ""), g.Replace("R18", ""), cl.Value, clName.Value, r, cmb)

            ' Cleared so that cmbSh_SelectedIndexChanged ignores index changes caused by replacing
            ' cmbSh's data source.
            m_bIndex = False

            '小口包装_商品
            f = "db_ShNameR18"
            ' The child pair also puts the name column first, matching the order
            ' cmbSh_SelectedIndexChanged uses for the same cells.
            g = "db_ShCodeR18"
            cl = r.Cells(f)
            clName = r.Cells(g)

            'データソース変更
            Call ComboDataSourceChangeR18_(dgvManiR18, cmbSh, r, cl, clName, f, g, iNum)

            ' Set back after ComboDataSourceChangeR18_ returns. An exception inside it would leave
            ' the flag False.
            m_bIndex = True
        End If
    End Sub

    ''' <summary>
    ''' 小口包装_商品
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbSh_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        cmbSh.SelectedIndexChanged
        ' Writes only user-driven changes. While cmbCo reloads this list, m_bIndex is False and
        ' the handler returns at once.
        If m_bOpen = False OrElse m_bIndex = False Then Exit Sub

        If dgvManiR18.CurrentRow Is Nothing = False Then
            Dim f As String = "db_ShNameR18", g As String = "db_ShCodeR18"
            Dim r As DataGridViewRow = dgvManiR18.Rows(dgvManiR18.CurrentRow.Index)
            Dim cmb As Combo = CType(sender, Combo)
            Dim cl As DataGridViewCell = r.Cells(f)
            Dim clName As DataGridViewCell = r.Cells(g)
            Dim iNum As Integer = 0

            If cmb.Visible = False Then Exit Sub

            'コードの値を名称に変換
            Call ComboSelectedIndexChanged_(cmb, cl, clName)

            'コードの値を名称に変換したら更新する
            Integer.TryParse(r.Cells(WEBDOWN_KEY_R18).Value.ToString, iNum)
            Call EditR18_(iNum, f.Replace("R18", ""), g.Replace("R18", ""), cl.Value, clName.Value, r, cmb)
        End If
    End Sub

    ''' <summary>
    ''' 小口包装_数量単位
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbSun_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        cmbSun.SelectedIndexChanged

        ' Same flow as cmbUn, on the db_sUnName and db_sUnCode columns.
        If m_bOpen = False OrElse m_bIndex = False Then Exit Sub

        If dgvManiR18.CurrentRow Is Nothing = False Then
            ' "db_sUnNameR18" and "db_sUnCodeR18" strip to "db_sUnName" and "db_sUnCode". The
            ' lowercase s is kept, because only "R18" is removed.
            Dim f As String = "db_sUnNameR18", g As String = "db_sUnCodeR18"
            Dim r As DataGridViewRow = dgvManiR18.Rows(dgvManiR18.CurrentRow.Index)
            Dim cmb As Combo = CType(sender, Combo)
            Dim cl As DataGridViewCell = r.Cells(f)
            Dim clName As DataGridViewCell = r.Cells(g)
            Dim iNum As Integer = 0

            If cmb.Visible = False Then Exit Sub

            'コードの値を名称に変換
            Call ComboSelectedIndexChanged_(cmb, cl, clName)

            'コードの値を名称に変換したら更新する
            Integer.TryParse(r.Cells(WEBDOWN_KEY_R18).Value.ToString, iNum)
            Call EditR18_(iNum, f.Replace("R18", ""), g.Replace("R18", ""), cl.Value, clName.Value, r, cmb)
        End If
    End Sub

    ''' <summary>
    ''' 容器材質
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbYb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        cmbYb.SelectedIndexChanged

        ' The only handler here on dgvManiR02. The row, the key column WEBDOWN_KEY_R02 and
        ' EditR02_ all belong to that grid, while the gate uses the same m_bOpen and m_bIndex
        ' flags as the other grids.
        If m_bOpen = False OrElse m_bIndex = False Then Exit Sub

        If dgvManiR02.CurrentRow Is Nothing = False Then
            Dim f As String = "db_YbNameR02", g As String = "db_YbCodeR02"
            Dim r As DataGridViewRow = dgvManiR02.Rows(dgvManiR02.CurrentRow.Index)
            Dim cmb As Combo = CType(sender, Combo)
            Dim cl As DataGridViewCell = r.Cells(f)
            Dim clName As DataGridViewCell = r.Cells(g)
            Dim iNum As Integer = 0

            If cmb.Visible = False Then Exit Sub

            'コードの値を名称に変換
            Call ComboSelectedIndexChanged_(cmb, cl, clName)

            'コードの値を名称に変換したら更新する
            Integer.TryParse(r.Cells(WEBDOWN_KEY_R02).Value.ToString, iNum)
            ' "db_YbNameR02" becomes "db_YbName" and "db_YbCodeR02" becomes "db_YbCode". A key
            ' cell that is not an integer makes the edit go out with key 0.
            Call EditR02_(iNum, f.Replace("R02", ""), g.Replace("R02", ""), cl.Value, clName.Value, r, cmb)
        End If
    End Sub


    ''' <summary>
    ''' キーダウン小分類コード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>KANAのみ対応</remarks>
    Private Sub cmbTcd_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles _
        cmbTcd.KeyDown
        ' No row is read here. The kana lookup for Tcode always gets 0 as its parent code, even
        ' when dgvManiR19 has no current row.
        Dim cmb As Combo = DirectCast(sender, Combo)

        Select Case e.KeyCode

            Case Keys.K
                '選択されたらカナコードの入力
                Call DoFindKana_(cmb, SelectKanaTypeNum.Tcode, 0)
        End Select
    End Sub

    ''' <summary>
    ''' 構造種別
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbTcd_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        cmbTcd.SelectedIndexChanged
        ' Parent of cmbTJcd on dgvManiR19. It writes the Tcode pair, then rebuilds cmbTJcd's list
        ' for the row.
        If m_bOpen = False OrElse m_bIndex = False Then Exit Sub

        If dgvManiR19.CurrentRow Is Nothing = False Then
            Dim f As String = "db_TcodeR19", g As String = "db_TnameR19"
            Dim r As DataGridViewRow = dgvManiR19.Rows(dgvManiR19.CurrentRow.Index)
            Dim cmb As Combo = CType(sender, Combo)
            Dim cl As DataGridViewCell = r.Cells(f)
            Dim clName As DataGridViewCell = r.Cells(g)
            Dim iNum As Integer = 0

            If cmb.Visible = False Then Exit Sub

            'コードの値を名称に変換
            Call ComboSelectedIndexChangedEx_(cmb, cl, clName)
            'コードの値を名称に変換したら更新する
            Integer.TryParse(r.Cells(WEBDOWN_KEY_R19).Value.ToString, iNum)
            ' The fields passed become "db_Tcode" and "db_Tname", with the key taken from
            ' WEBDOWN_KEY_R19.
            Call EditR19Ex_(iNum, f.Replace("R19", ""), g.Replace("R19", ""), cl.Value, clName.Value, r, cmb)

            ' Cleared so the index changes caused by rebuilding cmbTJcd do not reach
            ' cmbTJcd_SelectedIndexChanged.
            m_bIndex = False

            '小分類
            f = "db_TJcodeR19"
            ' The child pair is db_TJcodeR19 and db_TJnameR19, code first, matching cmbTJcd's own
            ' handler.
            g = "db_TJnameR19"
            cl = r.Cells(f)
            clName = r.Cells(g)

            'データソース変更
            Call ComboDataSourceChangeR19Ex_(dgvManiR19, cmbTJcd, r, cl, clName, f, g, iNum)

            ' Restored after ComboDataSourceChangeR19Ex_ has filled cmbTJcd for key iNum.
            m_bIndex = True
        End If
    End Sub

    ''' <summary>
    ''' Replaying cmbTcd_SelectedIndexChanged also rebuilds cmbTJcd's list on every leave of a
    ''' visible cmbTcd.
    ''' </summary>
    Private Sub cmbTcd_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbTcd.Validating
        Dim c As Combo = CType(sender, Combo)
        If c.Visible = False Then
            Exit Sub
        End If
        Call cmbTcd_SelectedIndexChanged(c, e)
        If c.Text <> "" Then
            If c.SelectedIndex = -1 Then
                Call TipMsg.Show(c, m_comboErrInfo)
                e.Cancel = True
            Else

            End If
        End If
    End Sub

    ''' <summary>
    ''' キーダウン小分類コード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>KANAのみ対応</remarks>
    Private Sub cmbTJcd_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles _
        cmbTJcd.KeyDown
        Dim cmb As Combo = DirectCast(sender, Combo)

        Dim iValue As Integer = 0    '大項目コード

        Select Case e.KeyCode
            Case Keys.K
                '選択されたらカナコードの入力
                If dgvManiR19.CurrentRow Is Nothing = False Then
                    ' The parent code is taken from db_TcodeR19 of the current row, so the TJcode
                    ' lookup receives the row's Tcode. Non-integer text gives 0.
                    Integer.TryParse(dgvManiR19.Item("db_TcodeR19", dgvManiR19.CurrentRow.Index).Value.ToString, iValue)
                    Call DoFindKana_(cmb, SelectKanaTypeNum.TJcode, iValue)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' 運賃参照ｺｰﾄﾞ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbTJcd_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        cmbTJcd.SelectedIndexChanged
        ' Same gate as the other handlers. It is silent during the reload started by
        ' cmbTcd_SelectedIndexChanged.
        If m_bOpen = False OrElse m_bIndex = False Then Exit Sub

        If dgvManiR19.CurrentRow Is Nothing = False Then
            Dim f As String = "db_TJcodeR19", g As String = "db_TJnameR19"
            Dim r As DataGridViewRow = dgvManiR19.Rows(dgvManiR19.CurrentRow.Index)
            Dim cmb As Combo = CType(sender, Combo)
            Dim cl As DataGridViewCell = r.Cells(f)
            Dim clName As DataGridViewCell = r.Cells(g)
            Dim iNum As Integer = 0

            If cmb.Visible = False Then Exit Sub

            'コードの値を名称に変換
            Call ComboSelectedIndexChangedEx_(cmb, cl, clName)

            'コードの値を名称に変換したら更新する
            Integer.TryParse(r.Cells(WEBDOWN_KEY_R19).Value.ToString, iNum)
            ' The fields passed become "db_TJcode" and "db_TJname". The values are read after
            ' ComboSelectedIndexChangedEx_ has updated them.
            Call EditR19Ex_(iNum, f.Replace("R19", ""), g.Replace("R19", ""), cl.Value, clName.Value, r, cmb)
        End If
    End Sub

    ''' <summary>
    ''' Replays cmbTJcd_SelectedIndexChanged, then blocks the leave when the text matches no list
    ''' item.
    ''' </summary>
    Private Sub cmbTJcd_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbTJcd.Validating
        Dim c As Combo = CType(sender, Combo)
        If c.Visible = False Then
            Exit Sub
        End If
        Call cmbTJcd_SelectedIndexChanged(c, e)
        If c.Text <> "" Then
            If c.SelectedIndex = -1 Then
                Call TipMsg.Show(c, m_comboErrInfo)
                e.Cancel = True
            Else

            End If
        End If
    End Sub
    ''' <summary>
    ''' 単位
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbTun_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        cmbTun.SelectedIndexChanged
        ' Same flow as cmbUn, on dgvManiR19 with the db_tUnName and db_tUnCode columns.
        If m_bOpen = False OrElse m_bIndex = False Then Exit Sub

        If dgvManiR19.CurrentRow Is Nothing = False Then
            Dim f As String = "db_tUnNameR19", g As String = "db_tUnCodeR19"
            Dim r As DataGridViewRow = dgvManiR19.Rows(dgvManiR19.CurrentRow.Index)
            Dim cmb As Combo = CType(sender, Combo)
            Dim cl As DataGridViewCell = r.Cells(f)
            Dim clName As DataGridViewCell = r.Cells(g)
            Dim iNum As Integer = 0

            If cmb.Visible = False Then Exit Sub

            'コードの値を名称に変換
            Call ComboSelectedIndexChanged_(cmb, cl, clName)

            'コードの値を名称に変換したら更新する
            Integer.TryParse(r.Cells(WEBDOWN_KEY_R19).Value.ToString, iNum)
            Call EditR19_(iNum, f.Replace("R19", ""), g.Replace("R19", ""), cl.Value, clName.Value, r, cmb)
        End If
    End Sub

    ''' <summary>
    ''' 単位
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbYun_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        cmbYun.SelectedIndexChanged
        ' Same as cmbTun, on the db_yUnName and db_yUnCode columns. Neither handler has a child
        ' list to reload.
        If m_bOpen = False OrElse m_bIndex = False Then Exit Sub

        If dgvManiR19.CurrentRow Is Nothing = False Then
            Dim f As String = "db_yUnNameR19", g As String = "db_yUnCodeR19"
            Dim r As DataGridViewRow = dgvManiR19.Rows(dgvManiR19.CurrentRow.Index)
            Dim cmb As Combo = CType(sender, Combo)
            Dim cl As DataGridViewCell = r.Cells(f)
            Dim clName As DataGridViewCell = r.Cells(g)
            Dim iNum As Integer = 0

            If cmb.Visible = False Then Exit Sub

            'コードの値を名称に変換
            Call ComboSelectedIndexChanged_(cmb, cl, clName)

            'コードの値を名称に変換したら更新する
            Integer.TryParse(r.Cells(WEBDOWN_KEY_R19).Value.ToString, iNum)
            Call EditR19_(iNum, f.Replace("R19", ""), g.Replace("R19", ""), cl.Value, clName.Value, r, cmb)
        End If
    End Sub

    ''' <summary>
    ''' キーダウン小分類コード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>KANAのみ対応</remarks>
    Private Sub cmbSScdR04_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles _
        cmbSScdR04.KeyDown
        ' The lookup kind is SScodeR04 with parent 0. No grid row is read.
        Dim cmb As Combo = DirectCast(sender, Combo)

        Select Case e.KeyCode

            Case Keys.K
                '選択されたらカナコードの入力
                Call DoFindKana_(cmb, SelectKanaTypeNum.SScodeR04, 0)
        End Select
    End Sub

    ''' <summary>
    ''' 構造種別
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbSScdR04_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        cmbSScdR04.SelectedIndexChanged
        ' Parent of cmbSSjcdR04 on dgvManiR04. It writes the SScode pair, then rebuilds the child
        ' list.
        If m_bOpen = False OrElse m_bIndex = False Then Exit Sub

        If dgvManiR04.CurrentRow Is Nothing = False Then
            Dim f As String = "db_SScodeR04", g As String = "db_SSnameR04"
            Dim r As DataGridViewRow = dgvManiR04.Rows(dgvManiR04.CurrentRow.Index)
            Dim cmb As Combo = CType(sender, Combo)
            Dim cl As DataGridViewCell = r.Cells(f)
            Dim clName As DataGridViewCell = r.Cells(g)
            Dim iNum As Integer = 0

            If cmb.Visible = False Then Exit Sub

            'コードの値を名称に変換
            Call ComboSelectedIndexChangedEx_(cmb, cl, clName)
            'コードの値を名称に変換したら更新する
            Integer.TryParse(r.Cells(WEBDOWN_KEY_R04).Value.ToString, iNum)
            ' The fields passed become "db_SScode" and "db_SSname". The key comes from
            ' WEBDOWN_KEY_R04.
            Call EditR04Ex_(iNum, f.Replace("R04", ""), g.Replace("R04", ""), cl.Value, clName.Value, r, cmb)

            ' Cleared so that rebuilding cmbSSjcdR04's list does not trigger a row edit through
            ' its handler.
            m_bIndex = False

            '小分類
            f = "db_SSjcodeR04"
            g = "db_SSjnameR04"
            cl = r.Cells(f)
            clName = r.Cells(g)

            'データソース変更
            Call ComboDataSourceChangeR04Ex_(dgvManiR04, cmbSSjcdR04, r, cl, clName, f, g, iNum)

            ' Set back after ComboDataSourceChangeR04Ex_ has loaded cmbSSjcdR04 for key iNum.
            m_bIndex = True
        End If
    End Sub

    ''' <summary>
    ''' As with the other parent combos, the replay here also reloads the child cmbSSjcdR04 on each
    ''' leave.
    ''' </summary>
    Private Sub cmbSScdR04_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbSScdR04.Validating
        Dim c As Combo = CType(sender, Combo)
        If c.Visible = False Then
            Exit Sub
        End If
        Call cmbSScdR04_SelectedIndexChanged(c, e)
        If c.Text <> "" Then
            If c.SelectedIndex = -1 Then
                Call TipMsg.Show(c, m_comboErrInfo)
                e.Cancel = True
            Else

            End If
        End If
    End Sub

    ''' <summary>
    ''' キーダウン小分類コード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>KANAのみ対応</remarks>
    Private Sub cmbSSjcdR04_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles _
        cmbSSjcdR04.KeyDown
        Dim cmb As Combo = DirectCast(sender, Combo)

        Dim iValue As Integer = 0    '大項目コード

        Select Case e.KeyCode
            Case Keys.K
                '選択されたらカナコードの入力
                If dgvManiR04.CurrentRow Is Nothing = False Then
                    ' The parent code is read from db_SScodeR04 of the current row. Non-integer
                    ' text gives 0.
                    Integer.TryParse(dgvManiR04.Item("db_SScodeR04", dgvManiR04.CurrentRow.Index).Value.ToString, iValue)
                    ' The kind passed is SelectKanaTypeNum.SJcode, the same kind cmbSJcd_KeyDown
                    ' passes, while the parent value comes from this grid's SScode column.
                    Call DoFindKana_(cmb, SelectKanaTypeNum.SJcode, iValue)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' 運賃参照ｺｰﾄﾞ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbSSjcdR04_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        cmbSSjcdR04.SelectedIndexChanged
        ' Silent while cmbSScdR04_SelectedIndexChanged holds m_bIndex False for the list reload.
        If m_bOpen = False OrElse m_bIndex = False Then Exit Sub

        If dgvManiR04.CurrentRow Is Nothing = False Then
            Dim f As String = "db_SSjcodeR04", g As String = "db_SSjnameR04"
            Dim r As DataGridViewRow = dgvManiR04.Rows(dgvManiR04.CurrentRow.Index)
            Dim cmb As Combo = CType(sender, Combo)
            Dim cl As DataGridViewCell = r.Cells(f)
            Dim clName As DataGridViewCell = r.Cells(g)
            Dim iNum As Integer = 0

            If cmb.Visible = False Then Exit Sub

            'コードの値を名称に変換
            Call ComboSelectedIndexChangedEx_(cmb, cl, clName)

            'コードの値を名称に変換したら更新する
            Integer.TryParse(r.Cells(WEBDOWN_KEY_R04).Value.ToString, iNum)
            ' "db_SSjcodeR04" becomes "db_SSjcode" and "db_SSjnameR04" becomes "db_SSjname".
            Call EditR04Ex_(iNum, f.Replace("R04", ""), g.Replace("R04", ""), cl.Value, clName.Value, r, cmb)
        End If
    End Sub

    Private Sub cmbSSjcdR04_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbSSjcdR04.Validating
        Dim c As Combo = CType(sender, Combo)
        If c.Visible = False Then
            Exit Sub
        End If
        ' sender is passed instead of c. Both refer to the same combo, so the replay behaves as in
        ' the other Validating handlers.
        Call cmbSSjcdR04_SelectedIndexChanged(sender, e)
        If c.Text <> "" Then
            If c.SelectedIndex = -1 Then
                Call TipMsg.Show(c, m_comboErrInfo)
                e.Cancel = True
            Else

            End If
        End If
    End Sub

    ''' <summary>
    ''' キーダウン小分類コード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>KANAのみ対応</remarks>
    Private Sub cmbSScdR13_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles _
        cmbSScdR13.KeyDown
        Dim cmb As Combo = DirectCast(sender, Combo)

        Select Case e.KeyCode

            ' cmbSScdR13 passes the SScodeR04 kind with parent 0, so its lookup call differs from
            ' cmbSScdR04's only in the combo passed.
            Case Keys.K
                '選択されたらカナコードの入力
                Call DoFindKana_(cmb, SelectKanaTypeNum.SScodeR04, 0)
        End Select
    End Sub

    ''' <summary>
    ''' 構造種別
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbSScdR13_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        cmbSScdR13.SelectedIndexChanged
        ' Parent of cmbSSjcdR13 on dgvManiR13. It writes its pair, then rebuilds the child list.
        If m_bOpen = False OrElse m_bIndex = False Then Exit Sub

        If dgvManiR13.CurrentRow Is Nothing = False Then
            Dim f As String = "db_SScodeR13", g As String = "db_SSnameR13"
            Dim r As DataGridViewRow = dgvManiR13.Rows(dgvManiR13.CurrentRow.Index)
            Dim cmb As Combo = CType(sender, Combo)
            Dim cl As DataGridViewCell = r.Cells(f)
            Dim clName As DataGridViewCell = r.Cells(g)
            Dim iNum As Integer = 0

            If cmb.Visible = False Then Exit Sub

            'コードの値を名称に変換
            Call ComboSelectedIndexChangedEx_(cmb, cl, clName)

            'コードの値を名称に変換したら更新する
            Integer.TryParse(r.Cells(WEBDOWN_KEY_R13).Value.ToString, iNum)
            ' The fields passed become "db_SScode" and "db_SSname", the same names produced for
            ' the R04 grid, but the edit goes through EditR13Ex_ with the key from
            ' WEBDOWN_KEY_R13.
            Call EditR13Ex_(iNum, f.Replace("R13", ""), g.Replace("R13", ""), cl.Value, clName.Value, r, cmb)

            ' Cleared so the child list reload does not reach the handler guarded by this flag.
            m_bIndex = False

            '小分類
            f = "db_SSjcodeR13"
            g = "db_SSjnameR13"
            cl = r.Cells(f)
            clName = r.Cells(g)

            'データソース変更
            Call ComboDataSourceChangeR13Ex_(dgvManiR13, cmbSSjcdR13, r, cl, clName, f, g, iNum)

            ' Restored after ComboDataSourceChangeR13Ex_ has refilled cmbSSjcdR13 using the row,
            ' the db_SSjcodeR13 and db_SSjnameR13 cells and key iNum.
            m_bIndex = True
        End If
    End Sub


End Class
