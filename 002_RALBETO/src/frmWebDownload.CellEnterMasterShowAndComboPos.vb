' Keeps GrapeCity combo boxes laid over the code and name cells of the manifest and related data
' grids, and opens master registration forms from downloaded rows. When a cell is entered, the
' cell-enter methods pick the combo for that column. Where needed they reload its items from a
' parent code in another column of the same row, then hand the combo to ComboPos_, which places it
' over the cell and preselects the item matching the cell's code. The ComboSelectedIndexChanged
' methods write a choice back into a name cell and a code cell, and ComboDataSourceChangeR18_
' chains both steps for the R18 grid before passing the result to EditR18_. The master methods
' copy the company fields of an R18 or R19 row into a clsCorpData and show one reused instance of
' each master form.
Option Strict Off
Option Explicit On

Imports Grpcy = GrapeCity.Win.Input

Partial Public Class frmWebDownload
    Inherits Form

#Region "その他関数　マニフェスト"

    ''' <summary>
    ''' Moves and fills the combo that edits column iCol of row iRow. Name columns take their code
    ''' from a sibling code column and use the code-based ComboPos_. Code columns pass the display
    ''' rectangle of their name column, so the drop-down can show code and name side by side. The J,
    ''' SJ, Name, Name2 and Sh lists are reloaded on every entry from the parent code in the same
    ''' row, so they follow that row's parent.
    ''' </summary>
    Private Sub dgvManiR18CellEnter_(ByVal oDgv As DataGridView, ByVal iCol As Integer, ByVal iRow As Integer)

        Dim oCellDisp As Rectangle = oDgv.GetCellDisplayRectangle(iCol, iRow, True)
        Dim oRect As New Rectangle
        ' Position relative to the grid's parent: a grid at Left 10, Top 50 with the cell shown at
        ' 120, 22 puts the combo at 130, 72. Passing True to GetCellDisplayRectangle clips to the
        ' visible part, so a cell scrolled out of view gives an empty rectangle.
        Dim iLeft As Integer = oDgv.Left + oCellDisp.Left
        Dim iTop As Integer = oDgv.Top + oCellDisp.Top
        ' Integer.TryParse sets iCode to 0 when the cell text is not a number, so an empty or
        ' non-numeric parent code loads and selects with code 0.
        Dim iCode As Integer = 0

        Select Case oDgv.Columns(iCol).Name
            Case "db_ManiKbnNameR18"

                Integer.TryParse(oDgv.Item("db_ManiKbnR18", iRow).Value.ToString, iCode)

                ComboPos_(oDgv, cmbMani, oCellDisp, iCol, iRow, iLeft, iTop, iCode)

            Case "db_HcodeR18"

                ' The full H list is loaded only while m_bCmbH is set. The flag is then cleared,
                ' so later entries reuse the loaded items until other code sets it again.
                If m_bCmbH Then
                    SetComboKing.m01(cmbHcd)
                End If
                m_bCmbH = False

                oRect = oDgv.GetCellDisplayRectangle(oDgv.Columns("db_HnameR18").Index, iRow, True)

                ComboPos_(oDgv, cmbHcd, oCellDisp, oRect, iCol, iRow, iLeft, iTop)

            Case "db_JcodeR18"

                ' The J list depends on the H code of the same row, so it is rebuilt each time
                ' this cell is entered.
                Integer.TryParse(oDgv.Item("db_HcodeR18", iRow).Value.ToString, iCode)

                SetComboKing.m02(cmbJcd, iCode)

                oRect = oDgv.GetCellDisplayRectangle(oDgv.Columns("db_JnameR18").Index, iRow, True)

                ComboPos_(oDgv, cmbJcd, oCellDisp, oRect, iCol, iRow, iLeft, iTop)

            Case "db_ScodeR18"

                If m_bCmbS Then
                    SetComboKing.m05(cmbScd)
                End If
                m_bCmbS = False

                oRect = oDgv.GetCellDisplayRectangle(oDgv.Columns("db_SnameR18").Index, iRow, True)

                ComboPos_(oDgv, cmbScd, oCellDisp, oRect, iCol, iRow, iLeft, iTop)

            Case "db_SJcodeR18"

                Integer.TryParse(oDgv.Item("db_ScodeR18", iRow).Value.ToString, iCode)

                SetComboKing.m06(cmbSJcd, iCode)

                oRect = oDgv.GetCellDisplayRectangle(oDgv.Columns("db_SJnameR18").Index, iRow, True)

                ComboPos_(oDgv, cmbSJcd, oCellDisp, oRect, iCol, iRow, iLeft, iTop)

            Case "db_KindCodeR18"

                Integer.TryParse(oDgv.Item("db_ManiKbnR18", iRow).Value.ToString, iCode)

                ' Manifest kinds 1 and 2 share the first kind list and kind 3 uses the second. Any
                ' other value leaves cmbKind with the items it already held.
                Select Case iCode
                    Case 1, 2
                        CCmbAsp.m10_Inner_m101(cmbKind, 1)
                    Case 3
                        CCmbAsp.m10_Inner_m101(cmbKind, 2)
                End Select

                oRect = oDgv.GetCellDisplayRectangle(oDgv.Columns("db_KindNameR18").Index, iRow, True)

                ComboPos_(oDgv, cmbKind, oCellDisp, oRect, iCol, iRow, iLeft, iTop)


            Case "db_NameCodeR18"

                Integer.TryParse(oDgv.Item("db_KindCodeR18", iRow).Value.ToString, iCode)

                SetComboKing.m102(cmbName, iCode)

                oRect = oDgv.GetCellDisplayRectangle(oDgv.Columns("db_NameNameR18").Index, iRow, True)

                ComboPos_(oDgv, cmbName, oCellDisp, oRect, iCol, iRow, iLeft, iTop)

            Case "db_NameNameR18"

                ' cmbName2 is filled by kind code, then iCode is reused for the name code that
                ' selects the item. For this combo ComboPos_ shows the item's description instead
                ' of its value.
                Integer.TryParse(oDgv.Item("db_KindCodeR18", iRow).Value.ToString, iCode)

                CCmbAsp.m102(cmbName2, iCode)

                Integer.TryParse(oDgv.Item("db_NameCodeR18", iRow).Value.ToString, iCode)

                ComboPos_(oDgv, cmbName2, oCellDisp, iCol, iRow, iLeft, iTop, iCode)

            Case "db_UnNameR18"

                Integer.TryParse(oDgv.Item("db_UnCodeR18", iRow).Value.ToString, iCode)

                ComboPos_(oDgv, cmbUn, oCellDisp, iCol, iRow, iLeft, iTop, iCode)

            Case "db_FgNameR18"

                Integer.TryParse(oDgv.Item("db_FgCodeR18", iRow).Value.ToString, iCode)

                ComboPos_(oDgv, cmbFg, oCellDisp, iCol, iRow, iLeft, iTop, iCode)

            Case "db_CoNameR18"

                Integer.TryParse(oDgv.Item("db_CoCodeR18", iRow).Value.ToString, iCode)

                ComboPos_(oDgv, cmbCo, oCellDisp, iCol, iRow, iLeft, iTop, iCode)

            Case "db_ShNameR18"

                ' cmbSh is filled from the row's Co code but selected by its own Sh code.
                Integer.TryParse(oDgv.Item("db_CoCodeR18", iRow).Value.ToString, iCode)
                CCmbAsp.m131(cmbSh, iCode)

                Integer.TryParse(oDgv.Item("db_ShCodeR18", iRow).Value.ToString, iCode)
                ComboPos_(oDgv, cmbSh, oCellDisp, iCol, iRow, iLeft, iTop, iCode)


            Case "db_sUnNameR18"
                Integer.TryParse(oDgv.Item("db_sUnCodeR18", iRow).Value.ToString, iCode)

                ComboPos_(oDgv, cmbSun, oCellDisp, iCol, iRow, iLeft, iTop, iCode)

        End Select

    End Sub

    ''' <summary>
    ''' Same pattern as dgvManiR18CellEnter_ for the R02, R19, R04 and R13 columns. The SS code
    ''' columns of R04 and R13 do not reload their combo here. Their SSj child columns rebuild from
    ''' the SS code of the same row.
    ''' </summary>
    Private Sub DataGridViewCellEnter_(ByVal oDgv As DataGridView, ByVal iCol As Integer, ByVal iRow As Integer)

        Dim oCellDisp As Rectangle = oDgv.GetCellDisplayRectangle(iCol, iRow, True)
        Dim oRect As New Rectangle
        Dim iLeft As Integer = oDgv.Left + oCellDisp.Left
        Dim iTop As Integer = oDgv.Top + oCellDisp.Top
        Dim iCode As Integer = 0

        Select Case oDgv.Columns(iCol).Name

            Case "db_YbNameR02"

                Integer.TryParse(oDgv.Item("db_YbCodeR02", iRow).Value.ToString, iCode)

                ComboPos_(oDgv, cmbYb, oCellDisp, iCol, iRow, iLeft, iTop, iCode)

            Case "db_TcodeR19"

                ' m_bCmbT works like m_bCmbH: the T list is loaded once each time the flag is set.
                If m_bCmbT Then
                    SetComboKing.m03(cmbTcd)
                End If
                m_bCmbT = False

                oRect = oDgv.GetCellDisplayRectangle(oDgv.Columns("db_TnameR19").Index, iRow, True)

                ComboPos_(oDgv, cmbTcd, oCellDisp, oRect, iCol, iRow, iLeft, iTop)

            Case "db_TJcodeR19"

                Integer.TryParse(oDgv.Item("db_TcodeR19", iRow).Value.ToString, iCode)

                CCmbAsp.m04(cmbTJcd, iCode)

                oRect = oDgv.GetCellDisplayRectangle(oDgv.Columns("db_TJnameR19").Index, iRow, True)

                ComboPos_(oDgv, cmbTJcd, oCellDisp, oRect, iCol, iRow, iLeft, iTop)

            Case "db_tUnNameR19"

                Integer.TryParse(oDgv.Item("db_tUnCodeR19", iRow).Value.ToString, iCode)

                ComboPos_(oDgv, cmbTun, oCellDisp, iCol, iRow, iLeft, iTop, iCode)

            Case "db_yUnNameR19"

                Integer.TryParse(oDgv.Item("db_yUnCodeR19", iRow).Value.ToString, iCode)

                ComboPos_(oDgv, cmbYun, oCellDisp, iCol, iRow, iLeft, iTop, iCode)

            Case "db_SScodeR04"

                oRect = oDgv.GetCellDisplayRectangle(oDgv.Columns("db_SSnameR04").Index, iRow, True)

                ComboPos_(oDgv, cmbSScdR04, oCellDisp, oRect, iCol, iRow, iLeft, iTop)

            Case "db_SSjcodeR04"

                Integer.TryParse(oDgv.Item("db_SScodeR04", iRow).Value.ToString, iCode)

                SetComboKing.m06(cmbSSjcdR04, iCode)

                oRect = oDgv.GetCellDisplayRectangle(oDgv.Columns("db_SSjnameR04").Index, iRow, True)

                ComboPos_(oDgv, cmbSSjcdR04, oCellDisp, oRect, iCol, iRow, iLeft, iTop)

            Case "db_SScodeR13"

                oRect = oDgv.GetCellDisplayRectangle(oDgv.Columns("db_SSnameR13").Index, iRow, True)

                ComboPos_(oDgv, cmbSScdR13, oCellDisp, oRect, iCol, iRow, iLeft, iTop)

            Case "db_SSjcodeR13"

                Integer.TryParse(oDgv.Item("db_SScodeR13", iRow).Value.ToString, iCode)

                SetComboKing.m06(cmbSSjcdR13, iCode)

                oRect = oDgv.GetCellDisplayRectangle(oDgv.Columns("db_SSjnameR13").Index, iRow, True)

                ComboPos_(oDgv, cmbSSjcdR13, oCellDisp, oRect, iCol, iRow, iLeft, iTop)

        End Select

    End Sub

    ''' <summary>
    ''' 他データグリッドビュー
    ''' </summary>
    ''' <param name="oDgv">DataGridView</param>
    Private Sub DataGridViewScroll_(ByVal oDgv As DataGridView)

        '他データグリッドの表示を消す
        For Each oControl As Control In Me.Controls
            ' Hides each control placed directly on the form whose Tag equals this grid's name,
            ' compared without case. Controls nested inside containers are not visited.
            If oControl.Tag IsNot Nothing AndAlso _
                oControl.Tag.ToString.ToLower = oDgv.Name.ToLower Then
                oControl.Visible = False
            End If
        Next oControl

    End Sub

    ''' <summary>
    ''' 他データグリッドビュー
    ''' </summary>
    Private Sub DataGridViewHide_()

        '他データグリッドの表示を消す
        For Each oControl As Control In Me.Controls
            ' Matches every Tag that starts with "dgvmanir" in lower case, hiding the tagged
            ' controls of all such grids at once. Each Tag that is set on a top-level control must
            ' be at least eight characters long, since Substring(0, 8) throws on shorter strings.
            If oControl.Tag IsNot Nothing AndAlso _
                oControl.Tag.ToString.ToLower.Substring(0, 8) = "dgvmanir" Then

                oControl.Visible = False
            End If
        Next oControl

    End Sub

#End Region

#Region "その他関数　マスタ"

    ''' <summary>
    ''' Opens the M01 master form prefilled with the H company of the R18 row whose primary key is
    ''' iKey. Address parts 1 to 3 are joined into Adr1 and part 4 goes to Adr2. iKey must exist in
    ''' m_dtR18, because Rows.Find returns Nothing otherwise and the field reads fail.
    ''' </summary>
    Private Sub MasterM01Show_(ByVal iKey As Integer)

        Dim dr18 As dsSanpaiWEB.dtR18Row
        Dim oCorp As clsCorpData

        dr18 = CType(m_dtR18.Rows.Find(iKey), dsSanpaiWEB.dtR18Row)

        oCorp = New clsCorpData

        With oCorp
            .Name = dr18.Hname
            .Y_no = dr18.Hyno
            .Adr1 = dr18.Hadr1 & dr18.Hadr2 & dr18.Hadr3
            .Adr2 = dr18.Hadr4
            .Tel = dr18.Htel
            .Fax = dr18.Hfax
        End With

        ' A closed modeless form is disposed, so IsDisposed forces a fresh instance. Otherwise the
        ' one open window is reused and refreshed.
        If m_frmM01 Is Nothing OrElse m_frmM01.IsDisposed Then
            m_frmM01 = New frmMaster_M01()
        End If

        ' Properties are assigned before Show, so a newly created form has them when it first
        ' loads. Select then gives focus to the form, including one that was already open.
        m_frmM01.SetWebUpdate = True
        m_frmM01.SetWebKidou = m_iWeb
        m_frmM01.SetUserID = My.Settings.UserID
        m_frmM01.SetYobidashi = 1
        m_frmM01.cCorpData = oCorp
        m_frmM01.Show()
        m_frmM01.Select()

    End Sub

    ''' <summary>
    ''' Opens M02 with the J company of the R18 row, registered under the row's H code as Oya_code.
    ''' A db_Hcode of 0 means no H company is chosen, so it warns and returns without touching the
    ''' form. Fax is sent empty.
    ''' </summary>
    Private Sub MasterM02Show_(ByVal iKey As Integer)

        Dim dr18 As dsSanpaiWEB.dtR18Row
        Dim oCorp As clsCorpData

        dr18 = CType(m_dtR18.Rows.Find(iKey), dsSanpaiWEB.dtR18Row)

        If dr18.db_Hcode = 0 Then
            MessageBox.Show("排出事業者が選択されていません。", WEBDOWN_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        oCorp = New clsCorpData

        With oCorp
            .Name = dr18.Jname
            .Y_no = dr18.Jyno
            .Adr1 = dr18.Jadr1 & dr18.Jadr2 & dr18.Jadr3
            .Adr2 = dr18.Jadr4
            .Tel = dr18.Jtel
            .Fax = ""
        End With

        ' M02登録
        If m_frmM02 Is Nothing OrElse m_frmM02.IsDisposed Then
            m_frmM02 = New frmMaster_M02()
        End If

        m_frmM02.SetWebUpdate = True
        m_frmM02.SetWebKidou = m_iWeb
        m_frmM02.SetUserID = My.Settings.UserID
        m_frmM02.SetYobidashi = 1
        m_frmM02.Oya_code = dr18.db_Hcode
        m_frmM02.cCorpData = oCorp
        m_frmM02.Show()
        m_frmM02.Select()

    End Sub

    ''' <summary>
    ''' Counterpart of MasterM01Show_ for the T company of the R19 row keyed by iKey.
    ''' </summary>
    Private Sub MasterM03Show_(ByVal iKey As Integer)

        Dim dr19 As dsSanpaiWEB.dtR19Row
        Dim oCorp As clsCorpData

        dr19 = CType(m_dtR19.Rows.Find(iKey), dsSanpaiWEB.dtR19Row)

        oCorp = New clsCorpData

        With oCorp
            .Name = dr19.Tname
            .Y_no = dr19.Tyno
            .Adr1 = dr19.Tadr1 & dr19.Tadr2 & dr19.Tadr3
            .Adr2 = dr19.Tadr4
            .Tel = dr19.Ttel
            .Fax = dr19.Tfax
        End With

        If m_frmM03 Is Nothing OrElse m_frmM03.IsDisposed Then
            m_frmM03 = New frmMaster_M03()
        End If

        m_frmM03.SetWebUpdate = True
        m_frmM03.SetWebKidou = m_iWeb
        m_frmM03.SetUserID = My.Settings.UserID
        m_frmM03.SetYobidashi = 1
        m_frmM03.cCorpData = oCorp
        m_frmM03.Show()
        m_frmM03.Select()

    End Sub

    ''' <summary>
    ''' Opens M04 with the Uj place of the R19 row, registered under its T code. It refuses when
    ''' db_Tcode is 0, and also when Ujkbn is above 1, which the warning reports as the destination
    ''' not being a transfer storage site. Ujkbn values of 0 or 1 pass.
    ''' </summary>
    Private Sub MasterM04Show_(ByVal iKey As Integer)

        Dim dr19 As dsSanpaiWEB.dtR19Row
        Dim oCorp As clsCorpData

        dr19 = CType(m_dtR19.Rows.Find(iKey), dsSanpaiWEB.dtR19Row)

        If dr19.db_Tcode = 0 Then
            MessageBox.Show("運搬事業者が選択されていません。", WEBDOWN_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If dr19.Ujkbn > 1 Then
            MessageBox.Show("運搬先の事業場が積替保管場所ではありません。", WEBDOWN_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        oCorp = New clsCorpData

        With oCorp
            .Name = dr19.Ujname
            .Y_no = dr19.Ujyno
            .Adr1 = dr19.Ujadr1 & dr19.Ujadr2 & dr19.Ujadr3
            .Adr2 = dr19.Ujadr4
            .Tel = dr19.Ujtel
            .Fax = ""
        End With

        ' M04登録
        If m_frmM04 Is Nothing OrElse m_frmM04.IsDisposed Then
            m_frmM04 = New frmMaster_M04()
        End If

        m_frmM04.SetWebUpdate = True
        m_frmM04.SetWebKidou = m_iWeb
        m_frmM04.SetUserID = My.Settings.UserID
        m_frmM04.SetYobidashi = 1
        m_frmM04.Oya_code = dr19.db_Tcode
        m_frmM04.cCorpData = oCorp
        m_frmM04.Show()
        m_frmM04.Select()

    End Sub

    ''' <summary>
    ''' Opens M05 with the SJ company fields of the R18 row. No parent code is set on this form.
    ''' </summary>
    Private Sub MasterM05Show_(ByVal iKey As Integer)

        Dim dr18 As dsSanpaiWEB.dtR18Row
        Dim oCorp As clsCorpData

        dr18 = CType(m_dtR18.Rows.Find(iKey), dsSanpaiWEB.dtR18Row)

        oCorp = New clsCorpData

        With oCorp
            .Name = dr18.SJname
            .Y_no = dr18.SJyno
            .Adr1 = dr18.SJadr1 & dr18.SJadr2 & dr18.SJadr3
            .Adr2 = dr18.SJadr4
            .Tel = dr18.SJtel
            .Fax = dr18.SJfax
        End With

        ' M05登録
        If m_frmM05 Is Nothing OrElse m_frmM05.IsDisposed Then
            m_frmM05 = New frmMaster_M05()
        End If

        m_frmM05.SetWebUpdate = True
        m_frmM05.SetWebKidou = m_iWeb
        m_frmM05.SetUserID = My.Settings.UserID
        m_frmM05.SetYobidashi = 1
        m_frmM05.cCorpData = oCorp
        m_frmM05.Show()
        m_frmM05.Select()

    End Sub

    ''' <summary>
    ''' Opens M06 with the same SJ fields, registered under the row's S code. An S code of 0 warns
    ''' and returns.
    ''' </summary>
    Private Sub MasterM06Show_(ByVal iKey As Integer)

        Dim dr18 As dsSanpaiWEB.dtR18Row
        Dim oCorp As clsCorpData

        dr18 = CType(m_dtR18.Rows.Find(iKey), dsSanpaiWEB.dtR18Row)

        If dr18.db_Scode = 0 Then
            MessageBox.Show("処分受託者が選択されていません。", WEBDOWN_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        oCorp = New clsCorpData

        With oCorp
            .Name = dr18.SJname
            .Y_no = dr18.SJyno
            .Adr1 = dr18.SJadr1 & dr18.SJadr2 & dr18.SJadr3
            .Adr2 = dr18.SJadr4
            .Tel = dr18.SJtel
            .Fax = dr18.SJfax
        End With

        ' M06登録
        If m_frmM06 Is Nothing OrElse m_frmM06.IsDisposed Then
            m_frmM06 = New frmMaster_M06()
        End If

        m_frmM06.SetWebUpdate = True
        m_frmM06.SetWebKidou = m_iWeb
        m_frmM06.SetUserID = My.Settings.UserID
        m_frmM06.SetYobidashi = 1
        m_frmM06.Oya_code = dr18.db_Scode
        m_frmM06.cCorpData = oCorp
        m_frmM06.Show()
        m_frmM06.Select()

    End Sub

#End Region

#Region "コンボボックス"

    ''' <summary>
    ''' Places a code combo over the cell rectangle oRect and widens its drop-down to also span the
    ''' name column oCell. A 60-pixel code cell beside a 200-pixel name cell gives a 260-pixel
    ''' drop-down with a 200-pixel description part. The item is matched on its Value against the
    ''' cell's current text.
    ''' </summary>
    Private Sub ComboPos_(ByVal oDgv As DataGridView, _
          ByVal oCmb As Grpcy.Combo, _
          ByVal oRect As Rectangle, _
          ByVal oCell As Rectangle, _
          ByVal iCol As Integer, ByVal iRow As Integer, ByVal iLeft As Integer, ByVal iTop As Integer)

        With oCmb
            .Location = New Point(iLeft, iTop)
            .Size = New Size(oRect.Width, oRect.Height)

            ' Copies the cell's own style colour, so the combo matches the cell it covers.
            .BackColor = oDgv.Item(iCol, iRow).Style.BackColor

            .SelectedIndex = .FindStringExact( _
                             oDgv.Item(iCol, iRow).Value.ToString, _
                                   -1, _
                                                  Grpcy.TargetMember.Value)
            .DropDownWidth = oRect.Width + oCell.Width
            .DescriptionWidth = oCell.Width

            ' Raises the combo in its parent's z-order so it is drawn over the grid.
            .BringToFront()

            ' A result of -1 means no item matched and leaves the box empty. Code 0 is also shown
            ' as empty, so a row without a code looks blank rather than showing 0.
            If .SelectedIndex = -1 Then
                .Text = ""
            Else
                .Text = .SelectedItem.Value.ToString
                If .Text = "0" Then
                    .Text = ""
                End If
            End If

            ' m_bIndex decides whether the placed combo is shown; when False it is moved and
            ' filled but stays hidden.
            .Visible = m_bIndex

        End With

    End Sub

    ''' <summary>
    ''' Variant for cells that hold a name. The item is matched on its Value against iCode taken
    ''' from the code column, and the combo takes the cell's size without a widened drop-down. After
    ''' a failed parse, iCode 0 can still select an item whose value is 0, yet the box reads empty.
    ''' </summary>
    Private Sub ComboPos_(ByVal oDgv As DataGridView, _
          ByVal oCmb As Grpcy.Combo, _
          ByVal oRect As Rectangle, _
          ByVal iCol As Integer, ByVal iRow As Integer, ByVal iLeft As Integer, ByVal iTop As Integer, ByVal iCode As Integer)

        With oCmb
            .Location = New Point(iLeft, iTop)
            .Size = New Size(oRect.Width, oRect.Height)

            .BackColor = oDgv.Item(iCol, iRow).Style.BackColor

            .SelectedIndex = .FindStringExact( _
                                iCode.ToString, _
                                   -1, _
                       Grpcy.TargetMember.Value)

            .BringToFront()

            If .SelectedIndex = -1 Then
                .Text = ""
            Else
                ' For cmbName2 the box shows the item's Description; every other combo shows the
                ' Value, with 0 shown as empty.
                If oCmb.Name.ToLower = "cmbname2" Then
                    .Text = .SelectedItem.Description.ToString
                Else
                    .Text = .SelectedItem.Value.ToString
                    If .Text = "0" Then
                        .Text = ""
                    End If
                End If
            End If

            .Visible = m_bIndex

        End With

    End Sub

    ''' <summary>
    ''' Writes the combo's choice into two cells: oCell gets the displayed text and oCol the integer
    ''' code. Index 1 and above is taken as a real choice. Index 0 and -1 are checked again:
    ''' cmbName2 at index 0 writes its description and value, and an empty text clears both cells to
    ''' "" and 0. Any other text is looked up again, by Description for cmbName2 and by Value
    ''' otherwise.
    ''' </summary>
    Private Sub ComboSelectedIndexChanged_(ByVal oCmb As Grpcy.Combo, _
                                           ByVal oCell As DataGridViewCell, _
                                           ByVal oCol As DataGridViewCell)

        Select Case oCmb.SelectedIndex

            Case -1, 0
                If oCmb.Name.ToLower = "cmbname2" AndAlso oCmb.SelectedIndex > -1 Then

                    oCell.Value = oCmb.SelectedItem.Description.ToString
                    oCol.Value = CInt(oCmb.SelectedItem.Value)

                ElseIf oCmb.Text = "" Then
                    oCell.Value = ""
                    oCol.Value = 0
                Else
                    If oCmb.Name.ToLower = "cmbname2" Then
                        oCmb.SelectedIndex = oCmb.FindStringExact( _
                                             oCmb.Text, _
                                             -1, _
                                      Grpcy.TargetMember.Description _
                                                   )
                    Else
                        oCmb.SelectedIndex = oCmb.FindStringExact( _
                                             oCmb.Text, _
                                             -1, _
                                      Grpcy.TargetMember.Value _
                                                   )
                    End If

                    ' Both cells are cleared only when the lookup fails. When it finds an item
                    ' this call writes nothing; for example, a combo at index 0 whose text matches
                    ' that item again leaves the cells unchanged.
                    If oCmb.SelectedIndex = -1 Then
                        oCell.Value = ""
                        oCol.Value = 0
                    End If
                End If
            Case Is >= 1
                oCell.Value = oCmb.Text
                ' CInt requires the selected item's Value to be numeric.
                oCol.Value = CInt(oCmb.SelectedItem.Value)

        End Select


    End Sub

    ''' <summary>
    ''' Mirror of ComboSelectedIndexChanged_ with the roles swapped: oCell gets the integer code and
    ''' oCol the description. The special case at index 0 belongs to cmbName, and the retry always
    ''' matches by Value.
    ''' </summary>
    Private Sub ComboSelectedIndexChangedEx_(ByVal oCmb As Grpcy.Combo, _
                                             ByVal oCell As DataGridViewCell, _
                                             ByVal oCol As DataGridViewCell)

        Select Case oCmb.SelectedIndex

            Case -1, 0
                If oCmb.Name.ToLower = "cmbname" AndAlso oCmb.SelectedIndex > -1 Then

                    oCell.Value = CInt(oCmb.SelectedItem.Value)
                    oCol.Value = oCmb.SelectedItem.Description.ToString

                ElseIf oCmb.Text = "" Then
                    oCell.Value = 0
                    oCol.Value = ""
                Else

                    oCmb.SelectedIndex = oCmb.FindStringExact( _
                                         oCmb.Text, _
                                         -1, _
                                  Grpcy.TargetMember.Value)
                    If oCmb.SelectedIndex = -1 Then
                        oCell.Value = 0
                        oCol.Value = ""
                    End If
                End If
            Case Is >= 1
                ' CInt(oCmb.Text) needs the box to display a numeric code; a description in the
                ' box would raise a cast error.
                oCell.Value = CInt(oCmb.Text)
                oCol.Value = oCmb.SelectedItem.Description.ToString

        End Select


    End Sub

    ''' <summary>
    ''' Refreshes an R18 combo and commits the result. The cell-enter step runs first on
    ''' dgvManiR18's current row, so the combo is reloaded and reselected for that row before
    ''' ComboSelectedIndexChanged_ reads it. EditR18_ then gets the column names with "R18" removed,
    ''' e.g. "db_HcodeR18" becomes "db_Hcode", plus the two new values.
    ''' </summary>
    Private Sub ComboDataSourceChangeR18_(ByVal oDgv As DataGridView, _
                                          ByVal oCmb As Grpcy.Combo, _
                                          ByVal oRow As DataGridViewRow, _
                                          ByVal oCell As DataGridViewCell, _
                                          ByVal oCol As DataGridViewCell, _
                                          ByVal sCell As String, _
                                          ByVal sCol As String, _
                                          ByVal iKey As Integer)

        ' sCell must name a column of dgvManiR18 and the grid must have a current row, or this
        ' lookup fails.
        dgvManiR18CellEnter_(dgvManiR18, dgvManiR18.Columns(sCell).Index, dgvManiR18.CurrentRow.Index)

        ComboSelectedIndexChanged_(oCmb, oCell, oCol)

        EditR18_(iKey, sCell.Replace("R18", ""), sCol.Replace("R18", ""), oCell.Value, oCol.Value, oRow, oCmb)

    End Sub
#End Region

End Class
