' Checks combo-box edits in the R19, R04 and R13 grids, stores the chosen code and name in the
' matching rows of m_dtR19, m_dtR04 and m_dtR13, and colours the edited cell and the row header.
' Each Edit method finds its row by key, writes two columns, picks a cell colour and copies it to
' the combo. It then calls its UpdateDt method, which recomputes ErrFlg and reports the row's
' state to the current R18 row through CurrentDtR18_, CurrentDtR18Err_ or CurrentDtR18Warn_.
' UpdateDataBase_ then walks the selected R18 rows and writes each manifest into the msdata ledger
' and its related tables. It runs inside optional TransactionScopes that are committed and renewed
' on a timer, and it asks IsMsdataKindAdd_ for each row whether the manifest kind allows the
' import.
Option Strict Off
Option Explicit On

Imports RALBETO.CASP
Imports RALBETO.CASP.CASP
Imports RALBETO.CWebUtl
Imports RALBETO.Cls_WebData.CWebUtl

Partial Public Class frmWebDownload
    Inherits System.Windows.Forms.Form

#Region "Global Variables"

    '使用先テーブル情報

#End Region 'Global Variables


#Region "Function"

    'リスト取得条件と種類を設定
    Private Sub EditR19Ex_(ByVal iKey As Integer, ByVal sCol1 As String, ByVal sCol2 As String, ByVal oVal1 As Object, ByVal oVal2 As Object, ByVal oRow As DataGridViewRow, ByVal oCmb As GrapeCity.Win.Input.Combo)

        ' Ex variant: the numeric code arrives in oVal1 for column sCol1 and the name text in
        ' oVal2 for sCol2. Non-Ex callers get the reverse layout (see EditR04_ and EditR13_).
        Dim drR19 As dsSanpaiWEB.dtR19Row = Nothing
        ' The grid column name is the field name plus the table suffix. For example, sCol1
        ' "db_TJcode" addresses grid column "db_TJcodeR19".
        Dim sCol As String = String.Concat(sCol1, "R19")

        ' iKey must be a primary key present in m_dtR19, because the row found here is read and
        ' written below with no check for Nothing.
        drR19 = m_dtR19.Rows.Find(iKey)

        ' When the edited column is db_tjcode (compared case-insensitively) and Ujkbn is above 1,
        ' nothing is stored and only the cell is coloured. A nonzero pick turns it red because
        ' UpdateDtR19_ treats db_TJcode > 0 with Ujkbn > 1 as an error. For example, with Ujkbn 2
        ' and oVal1 "15", Val gives 15 and the cell turns red.
        If sCol1.ToLower() = "db_tjcode" AndAlso drR19.Ujkbn > 1 Then
            If Val(oVal1) > 0 Then
                oRow.Cells(sCol).Style.BackColor = Color.Red
                oRow.Cells(sCol).Style.SelectionBackColor = Color.Red
            Else
                oRow.Cells(sCol).Style.BackColor = Color.White
                oRow.Cells(sCol).Style.SelectionBackColor = Color.White
            End If
        Else
            ' Val reads the leading numeric part of the text and gives 0 for text with none. For
            ' example, "12abc" stores 12 and "" stores 0.
            drR19(sCol1) = Val(oVal1)
            drR19(sCol2) = oVal2.ToString()

            ' A zero code normally marks the cell red as missing. When the change came from the
            ' combo named cmbname, a zero code is left white instead.
            If CInt(drR19(sCol1)) = 0 Then
                If oCmb.Name.ToLower() = "cmbname" Then
                    oRow.Cells(sCol).Style.BackColor = Color.White
                    oRow.Cells(sCol).Style.SelectionBackColor = Color.White
                Else
                    oRow.Cells(sCol).Style.BackColor = Color.Red
                    oRow.Cells(sCol).Style.SelectionBackColor = Color.Red
                End If
            Else
                oRow.Cells(sCol).Style.BackColor = Color.White                                                          '#6827 2015/08/18 ADD
                oRow.Cells(sCol).Style.SelectionBackColor = Color.White                                                 '#6827 2015/08/18 ADD
            End If
        End If

        ' The combo copies the cell colour from the grid's current row, so oRow is expected to be
        ' dgvManiR19.CurrentRow. Otherwise the combo shows another row's colour.
        oCmb.BackColor = dgvManiR19.Item(sCol, dgvManiR19.CurrentRow.Index).Style.BackColor

        ' The row is re-evaluated even on the db_tjcode path above where nothing was stored, so
        ' the header and R18 state always follow the latest cell state.
        Me.UpdateDtR19_(drR19, oRow)

    End Sub

    ''' <summary>
    ''' Recomputes ErrFlg for one R19 row from its codes, quantities and Kukan, colours the row
    ''' header red or default, and reports the result to the R18 row under the error constant chosen
    ''' by Kukan.
    ''' </summary>
    Private Sub UpdateDtR19_(ByVal dr As dsSanpaiWEB.dtR19Row, ByVal oRow As DataGridViewRow)

        Dim bErr As Boolean = False

        ' The checks are cumulative: any one true condition marks the row as an error, and no
        ' later check can clear it.
        If dr.db_Tcode = 0 Then bErr = True
        ' The two Ujkbn checks pair up. Ujkbn 1 requires a db_TJcode, and Ujkbn above 1 forbids
        ' one. Ujkbn 0 or below does not involve db_TJcode at all.
        If dr.Ujkbn = 1 AndAlso dr.db_TJcode = 0 Then bErr = True
        If dr.Ujkbn > 1 AndAlso dr.db_TJcode > 0 Then bErr = True                                                     '2010/05/10 ADD 
        ' A quantity needs its unit code only when it is positive. For example, Tquant 3 with
        ' db_tUnCode 0 is an error, and Tquant 0 with db_tUnCode 0 passes. Tyquant pairs with
        ' db_yUnCode in the same way.
        If dr.Tquant > 0 AndAlso dr.db_tUnCode = 0 Then bErr = True
        If dr.Tyquant > 0 AndAlso dr.db_yUnCode = 0 Then bErr = True

        ' A Kukan of 4 or more flags the row no matter what its codes and quantities hold.
        If dr.Kukan >= 4 Then bErr = True

        ' ErrFlg is written back to the typed row so later passes over m_dtR19 can read the result
        ' without re-running these checks.
        dr.ErrFlg = bErr                                                                                              '2010/02/04 ADD 

        If bErr Then
            oRow.HeaderCell.Style.SelectionBackColor = Color.Red
            oRow.HeaderCell.Style.BackColor = Color.Red

            ' Kukan picks which R18 error constant is raised. A Kukan outside 1 to 5 changes only
            ' the header colour and ErrFlg and reports nothing to R18.
            Select Case dr.Kukan

                Case 1
                    CurrentDtR18Err_(WEBDOWN_ERR_R191)                                                                '2010/02/04 ADD 

                Case 2
                    CurrentDtR18Err_(WEBDOWN_ERR_R192)                                                                '2010/02/04 ADD 

                Case 3
                    CurrentDtR18Err_(WEBDOWN_ERR_R193)                                                                '2010/02/04 ADD 

                Case 4
                    CurrentDtR18Err_(WEBDOWN_ERR_R194)                                                                'エラーフラグ 追加 10.05.03 

                Case 5
                    CurrentDtR18Err_(WEBDOWN_ERR_R195)                                                                'エラーフラグ 追加 10.05.03 

            End Select
        Else
            ' Color.Empty drops the override, so the header returns to the grid's default style
            ' rather than to a fixed colour.
            oRow.HeaderCell.Style.SelectionBackColor = Color.Empty
            oRow.HeaderCell.Style.BackColor = Color.Empty

            Select Case dr.Kukan

                Case 1
                    CurrentDtR18_(WEBDOWN_ERR_R191)                                                                   '2010/02/04 ADD 

                Case 2
                    CurrentDtR18_(WEBDOWN_ERR_R192)                                                                   '2010/02/04 ADD 

                Case 3
                    CurrentDtR18_(WEBDOWN_ERR_R193)                                                                   '2010/02/04 ADD 

                Case 4
                    CurrentDtR18_(WEBDOWN_ERR_R194)                                                                   'エラーフラグ 追加 10.05.03 

                Case 5
                    CurrentDtR18_(WEBDOWN_ERR_R195)                                                                   'エラーフラグ 追加 10.05.03 

            End Select
        End If

    End Sub
    ''' <summary>
    ''' Non-Ex variant: oVal1 is stored as given in sCol1, and the code is parsed with Val from
    ''' oVal2 into sCol2. The cell colour follows that code in sCol2.
    ''' </summary>
    Private Sub EditR04_(ByVal iKey As Integer, ByVal sCol1 As String, ByVal sCol2 As String, ByVal oVal1 As Object, ByVal oVal2 As Object, ByVal oRow As DataGridViewRow, ByVal oCmb As GrapeCity.Win.Input.Combo)

        Dim drR04 As dsSanpaiWEB.dtR04Row = Nothing
        Dim sCol As String = String.Concat(sCol1, "R04")

        ' iKey must exist in m_dtR04, because the row found here is used with no check for
        ' Nothing.
        drR04 = m_dtR04.Rows.Find(iKey)
        drR04(sCol1) = oVal1
        drR04(sCol2) = Val(oVal2.ToString())

        ' A zero code is always red here. Unlike the Ex variant, there is no exception for the
        ' cmbname combo.
        If CInt(drR04(sCol2)) = 0 Then
            oRow.Cells(sCol).Style.BackColor = Color.Red
            oRow.Cells(sCol).Style.SelectionBackColor = Color.Red
        Else
            oRow.Cells(sCol).Style.BackColor = Color.White
            oRow.Cells(sCol).Style.SelectionBackColor = Color.White
        End If

        ' Like the R19 path, the combo takes its colour from dgvManiR04's current row, so oRow
        ' should be that row.
        oCmb.BackColor = dgvManiR04.Item(sCol, dgvManiR04.CurrentRow.Index).Style.BackColor

        Me.UpdateDtR04_(drR04, oRow)

    End Sub
    ''' <summary>
    ''' Ex variant for R04: the code comes from oVal1 into sCol1 and the name text from oVal2 into
    ''' sCol2, and colouring follows sCol1.
    ''' </summary>
    Private Sub EditR04Ex_(ByVal iKey As Integer, ByVal sCol1 As String, ByVal sCol2 As String, ByVal oVal1 As Object, ByVal oVal2 As Object, ByVal oRow As DataGridViewRow, ByVal oCmb As GrapeCity.Win.Input.Combo)

        Dim drR04 As dsSanpaiWEB.dtR04Row = Nothing
        Dim sCol As String = String.Concat(sCol1, "R04")

        drR04 = m_dtR04.Rows.Find(iKey)
        drR04(sCol1) = Val(oVal1)
        drR04(sCol2) = oVal2.ToString()

        ' A zero code is white when the edit came from cmbname and red otherwise. A nonzero code
        ' is always white.
        If CInt(drR04(sCol1)) = 0 Then
            If oCmb.Name.ToLower() = "cmbname" Then
                oRow.Cells(sCol).Style.BackColor = Color.White
                oRow.Cells(sCol).Style.SelectionBackColor = Color.White
            Else
                oRow.Cells(sCol).Style.BackColor = Color.Red
                oRow.Cells(sCol).Style.SelectionBackColor = Color.Red
            End If
        Else
            oRow.Cells(sCol).Style.BackColor = Color.White
            oRow.Cells(sCol).Style.SelectionBackColor = Color.White
        End If

        oCmb.BackColor = dgvManiR04.Item(sCol, dgvManiR04.CurrentRow.Index).Style.BackColor

        Me.UpdateDtR04_(drR04, oRow)

    End Sub

    ''' <summary>
    ''' Gives an R04 row one of three states from its two codes. Both zero means nothing chosen and
    ''' gives a warning. Exactly one zero is an error. Both set is OK. For example, db_SScode 5 with
    ''' db_SSjcode 0 is an error, and 0 with 0 is only a warning.
    ''' </summary>
    Private Sub UpdateDtR04_(ByVal dr As dsSanpaiWEB.dtR04Row, ByVal oRow As DataGridViewRow)

        Dim bErr As Boolean = False                                                                                   '2010/02/02 ADD 
        Dim bNone As Boolean = False                                                                                  '2010/02/03 ADD 

        If dr.db_SScode = 0 AndAlso dr.db_SSjcode = 0 Then                                                            '2010/02/04 ADD
            bNone = True                                                                                              '2010/02/04 ADD
        ElseIf dr.db_SScode = 0 Then
            bErr = True
        ElseIf dr.db_SSjcode = 0 Then
            bErr = True
        Else
            bErr = False
        End If

        ' Only the error state sets ErrFlg, so a row left empty is a warning that does not count
        ' as an error.
        dr.ErrFlg = bErr                                                                                              '2010/02/04 ADD 

        If bErr Then
            oRow.HeaderCell.Style.SelectionBackColor = Color.Red
            oRow.HeaderCell.Style.BackColor = Color.Red

            CurrentDtR18Err_(WEBDOWN_ERR_R04)
        ElseIf bNone Then                                                                                             '2010/02/03 ADD
            oRow.HeaderCell.Style.SelectionBackColor = Color.Empty
            oRow.HeaderCell.Style.BackColor = Color.Empty                                                             '2010/02/04 UPD

            ' The empty state keeps the default header colour but reports a warning to R18, which
            ' is kept apart from the error report.
            CurrentDtR18Warn_(WEBDOWN_ERR_R04)                                                                        '2010/02/04 ADD 
        Else
            oRow.HeaderCell.Style.SelectionBackColor = Color.Empty
            oRow.HeaderCell.Style.BackColor = Color.Empty                                                             '2010/02/04 UPD

            CurrentDtR18_(WEBDOWN_ERR_R04)                                                                            '2010/02/04 ADD 
        End If
    End Sub

    ''' <summary>
    ''' Same layout and rules as EditR04_, with code in sCol2 and text in sCol1, plus upkeep of the
    ''' db_ss_snote memo and its db_useSs_snote flag.
    ''' </summary>
    Private Sub EditR13_(ByVal iKey As Integer, ByVal sCol1 As String, ByVal sCol2 As String, ByVal oVal1 As Object, ByVal oVal2 As Object, ByVal oRow As DataGridViewRow, ByVal oCmb As GrapeCity.Win.Input.Combo)

        Dim drR13 As dsSanpaiWEB.dtR13Row = Nothing
        Dim sCol As String = String.Concat(sCol1, "R13")

        ' iKey must exist in m_dtR13, because the row found here is used with no check for
        ' Nothing.
        drR13 = m_dtR13.Rows.Find(iKey)
        drR13(sCol1) = oVal1
        drR13(sCol2) = Val(oVal2.ToString())

        ' A zero code clears the memo and sets db_useSs_snote, so the memo is not taken from a
        ' lookup.
        If CInt(drR13(sCol2)) = 0 Then
            drR13.db_useSs_snote = True
            drR13.db_ss_snote = ""

            oRow.Cells(sCol).Style.BackColor = Color.Red
            oRow.Cells(sCol).Style.SelectionBackColor = Color.Red
        Else

            ' Once a code is chosen, the flag is cleared. The memo is rebuilt only when both codes
            ' are positive; if either is still zero, the memo keeps whatever it held before.
            drR13.db_useSs_snote = False

            If drR13.db_SScode > 0 AndAlso _
                drR13.db_SSjcode > 0 Then

                'コードよりメモをセットし直す
                drR13.db_ss_snote = CAsp.GetM06(drR13.db_SScode, drR13.db_SSjcode, 2) & " "
                ' The memo joins five GetM06 lookups for the same code pair. Parts 2 and 6 are
                ' separated by a space, then comes a line break, then part 5, a space, and parts 3
                ' and 4 run together.
                drR13.db_ss_snote += CAsp.GetM06(drR13.db_SScode, drR13.db_SSjcode, 6) & vbNewLine
                drR13.db_ss_snote += CAsp.GetM06(drR13.db_SScode, drR13.db_SSjcode, 5) & " "
                drR13.db_ss_snote += CAsp.GetM06(drR13.db_SScode, drR13.db_SSjcode, 3)
                drR13.db_ss_snote += CAsp.GetM06(drR13.db_SScode, drR13.db_SSjcode, 4)

            End If

            oRow.Cells(sCol).Style.BackColor = Color.White
            oRow.Cells(sCol).Style.SelectionBackColor = Color.White
        End If

        ' The combo copies the cell colour from dgvManiR13's current row, so oRow should be that
        ' row.
        oCmb.BackColor = dgvManiR13.Item(sCol, dgvManiR13.CurrentRow.Index).Style.BackColor

        Me.UpdateDtR13_(drR13, oRow)

    End Sub
    ''' <summary>
    ''' Ex variant for R13: the code comes from oVal1 into sCol1 and the text from oVal2 into sCol2.
    ''' It keeps the same memo handling as EditR13_.
    ''' </summary>
    Private Sub EditR13Ex_(ByVal iKey As Integer, ByVal sCol1 As String, ByVal sCol2 As String, ByVal oVal1 As Object, ByVal oVal2 As Object, ByVal oRow As DataGridViewRow, ByVal oCmb As GrapeCity.Win.Input.Combo)

        Dim drR13 As dsSanpaiWEB.dtR13Row = Nothing
        Dim sCol As String = String.Concat(sCol1, "R13")

        drR13 = m_dtR13.Rows.Find(iKey)
        drR13(sCol1) = Val(oVal1)
        drR13(sCol2) = oVal2.ToString()

        ' The memo is cleared and the flag set whenever the code is zero, even when the cell stays
        ' white because the edit came from cmbname.
        If CInt(drR13(sCol1)) = 0 Then
            drR13.db_useSs_snote = True
            drR13.db_ss_snote = ""

            If oCmb.Name.ToLower() = "cmbname" Then
                oRow.Cells(sCol).Style.BackColor = Color.White
                oRow.Cells(sCol).Style.SelectionBackColor = Color.White
            Else
                oRow.Cells(sCol).Style.BackColor = Color.Red
                oRow.Cells(sCol).Style.SelectionBackColor = Color.Red
            End If
        Else

            drR13.db_useSs_snote = False

            If drR13.db_SScode > 0 AndAlso _
                drR13.db_SSjcode > 0 Then

                'コードよりメモをセットし直す
                drR13.db_ss_snote = CAsp.GetM06(drR13.db_SScode, drR13.db_SSjcode, 2) & " "
                ' The memo is built in the same part order as in EditR13_: parts 2 and 6, a line
                ' break, then parts 5, 3 and 4.
                drR13.db_ss_snote += CAsp.GetM06(drR13.db_SScode, drR13.db_SSjcode, 6) & vbNewLine
                drR13.db_ss_snote += CAsp.GetM06(drR13.db_SScode, drR13.db_SSjcode, 5) & " "
                drR13.db_ss_snote += CAsp.GetM06(drR13.db_SScode, drR13.db_SSjcode, 3)
                drR13.db_ss_snote += CAsp.GetM06(drR13.db_SScode, drR13.db_SSjcode, 4)

            End If

            oRow.Cells(sCol).Style.BackColor = Color.White                                                            '#6827 2015/08/18 ADD
            oRow.Cells(sCol).Style.SelectionBackColor = Color.White                                                   '#6827 2015/08/18 ADD
        End If

        oCmb.BackColor = dgvManiR13.Item(sCol, dgvManiR13.CurrentRow.Index).Style.BackColor

        Me.UpdateDtR13_(drR13, oRow)

    End Sub

    ''' <summary>
    ''' Applies the same three-state rule as UpdateDtR04_ to the R13 codes and reports under
    ''' WEBDOWN_ERR_R13, with a warning when both codes are zero.
    ''' </summary>
    Private Sub UpdateDtR13_(ByVal dr As dsSanpaiWEB.dtR13Row, ByVal oRow As DataGridViewRow)

        Dim bErr As Boolean = False                                                                                   '2010/02/02 ADD 
        Dim bNone As Boolean = False                                                                                  '2010/02/03 ADD 

        If dr.db_SScode = 0 AndAlso dr.db_SSjcode = 0 Then                                                            '2010/02/04 ADD
            bNone = True                                                                                              '2010/02/04 ADD
        ElseIf dr.db_SScode = 0 Then
            bErr = True
        ElseIf dr.db_SSjcode = 0 Then
            bErr = True
        Else
            bErr = False
        End If

        dr.ErrFlg = bErr                                                                                              '2010/02/04 ADD 

        If bErr Then
            oRow.HeaderCell.Style.SelectionBackColor = Color.Red
            oRow.HeaderCell.Style.BackColor = Color.Red

            CurrentDtR18Err_(WEBDOWN_ERR_R13)
        ElseIf bNone Then                                                                                             '2010/02/03 ADD
            oRow.HeaderCell.Style.SelectionBackColor = Color.Empty
            oRow.HeaderCell.Style.BackColor = Color.Empty                                                             '2010/02/04 UPD

            CurrentDtR18Warn_(WEBDOWN_ERR_R13)                                                                        '2010/02/04 ADD 
        Else
            oRow.HeaderCell.Style.SelectionBackColor = Color.Empty
            oRow.HeaderCell.Style.BackColor = Color.Empty                                                             '2010/02/04 UPD

            CurrentDtR18_(WEBDOWN_ERR_R13)                                                                            '2010/02/04 ADD 
        End If
    End Sub

    '指定された条件から、マニフェスト基本情報を作成できるかを返す
    Private Function IsMsdataKindAdd_(ByVal dcMno As Decimal,
                                      ByVal iKey As Integer,
                                      ByVal iKind As Integer,
                                      ByRef sMsg As String) As Boolean

        ' Returns True when the manifest may be written and False otherwise. sMsg is assigned on
        ' every path: empty text when allowed, a two-line explanation when refused.
        Dim bMultiKind As Boolean = False

        ' A key of zero or less is replaced by the key parsed from item 16 of GetMsdata for dcMno.
        ' If the parse fails, TryParse leaves iKey at 0, which the checks below treat as allowed.
        If iKey <= 0 Then
            Integer.TryParse(CAsp.GetMsdata(dcMno, 16), iKey)
        End If

        ' Outside RALBETO or NCS the check refuses only when both key and kind are above 0. Leaving
        ' the Using by GoTo still disposes objKind.
        If Not CWebUtl.SystemIsRalbetoOrNcs() Then
            Using objKind As New clsAspTorikomi_i()
                ' The check is made only when both the key and the kind are positive. With either
                ' at zero or below, the path falls through to True.
                If iKey > 0 AndAlso
                    iKind > 0 AndAlso
                    Not objKind.CanUpdateMsdata(iKey, iKind) Then

                    bMultiKind = False
                    GoTo msgJump
                End If

                ' This line is reached only when CanUpdateMsdata did not refuse, because the
                ' refusing path jumps past it to msgJump.
                bMultiKind = True
            End Using
        Else

            ' These tables are declared outside the Using blocks so that retJump can dispose
            ' whichever ones were filled, whichever GoTo was taken.
            Dim tblMsdata As dsAspData.msdataDataTable = Nothing
            Dim drMsdata As dsAspData.msdataRow = Nothing
            Dim tblMsdataKind As dsAspData.msdataKindDataTable = Nothing

            'マニフェスト種類をチェックする
            If iKey > 0 Then

                ' On RALBETO or NCS, no key, at most one kind row, or no ledger row all allow the
                ' import.
                Using adpMsdataKind As New RALBETO.dsAspDataTableAdapters.msdataKindTableAdapter()

                    'より効率化するためにアダプターを維持して検索する 2016/01/29
                    tblMsdataKind = adpMsdataKind.GetDataByKeyNum(iKey)

                    '一種ならOK
                    If tblMsdataKind.Count <= 1 Then
                        ' Jumping out of the Using blocks disposes the adapters, and retJump then
                        ' disposes the kind table.
                        bMultiKind = True
                        GoTo retJump
                    End If

                    Using adpMsdata As New RALBETO.dsAspDataTableAdapters.msdataTableAdapter()

                        ' The ledger row for the key is needed for key_num and sync_number in the
                        ' deeper checks.
                        tblMsdata = adpMsdata.GetDataByKey(iKey)

                        If tblMsdata.Count = 0 Then
                            bMultiKind = True
                            GoTo retJump
                        End If

                        drMsdata = tblMsdata(0)

                        '更新可能なら登録可能
                        tblMsdataKind = adpMsdataKind.GetDataByCanUpdate2(drMsdata.key_num)

                        ' Rows returned by GetDataByCanUpdate2 skip this block and reach the
                        ' refusal below. With none returned, sync_number chooses between
                        ' GetDataByCanUpdateEx and GetDataByCanUpdate, and either query refuses as
                        ' soon as it returns a row.
                        If tblMsdataKind.Count = 0 Then

                            '自分以外に1件でもあればOK
                            If drMsdata.sync_number > 1 Then
                                ' This query is used when sync_number is above 1. If it returns
                                ' any row the import is refused; an empty result allows it.
                                tblMsdataKind = adpMsdataKind.GetDataByCanUpdateEx(iKey, iKind)

                                If tblMsdataKind.Count > 0 Then
                                    bMultiKind = False
                                    GoTo retJump
                                End If

                                bMultiKind = True
                                GoTo retJump
                            Else
                                ' This query is used when sync_number is 1 or less, and any row it
                                ' returns refuses the import in the same way.
                                tblMsdataKind = adpMsdataKind.GetDataByCanUpdate(iKey, iKind)

                                If tblMsdataKind.Count > 0 Then
                                    bMultiKind = False
                                    GoTo retJump
                                End If

                                bMultiKind = True
                                GoTo retJump
                            End If
                        End If

                        ' This point is reached only when GetDataByCanUpdate2 returned rows, and
                        ' that case always refuses.
                        bMultiKind = False
                        GoTo retJump
                    End Using
                End Using
            End If

            ' Reached only when iKey is still zero or less after the GetMsdata fallback, so a
            ' manifest with no ledger key is allowed.
            bMultiKind = True

' Every path of the RALBETO or NCS branch meets here. Only the tables need explicit disposal,
' because the adapters were released when the GoTo left their Using blocks.
retJump:
            If Not tblMsdataKind Is Nothing Then tblMsdataKind.Dispose()
            If Not tblMsdata Is Nothing Then tblMsdata.Dispose()

        End If

' Both system branches meet here. The message text depends only on bMultiKind, not on which branch
' produced it.
msgJump:
        If Not bMultiKind Then
            sMsg = "マニフェスト詳細に複数マニ種類が存在するか、" & vbNewLine

            sMsg += "マニフェスト連動後イチローにて保存が行われていません。"
        Else
            sMsg = ""
        End If

        Return bMultiKind

    End Function

    ''' <summary>
    ''' Writes each selected R18 manifest into the ledger and its detail tables, then uploads or
    ''' discards the web data depending on the result. It exits at once when there are no R18 rows,
    ''' the grid is empty, or IsCmbUpdate_ returns False.
    ''' </summary>
    Private Sub UpdateDataBase_()

        If m_dtR18.Count = 0 Then Exit Sub
        If dgvManiR18.RowCount = 0 Then Exit Sub                                                                      '2010/02/03 ADD 

        ' コンボボックスの更新
        If Not IsCmbUpdate_() Then Exit Sub

        ' These adapters and tables are created once and reused for every row. They are disposed
        ' explicitly at the end of the method, not by Using.
        Dim qryUpDB As New RALBETO.dsSanpaiWEBTableAdapters.QueriesTableAdapterUpdateDB                                         '2010/02/10 UPD 

        Dim tblMsdata As dsAspData.msdataDataTable = Nothing
        Dim drMsdata As dsAspData.msdataRow = Nothing

        Dim dr As DataGridViewRow = Nothing
        Dim drR18 As dsSanpaiWEB.dtR18Row = Nothing

        '2010/02/02 ADD S-------------------------------------------------------------------------------------------------
        Dim adptr_UN As New DsAspDataTableAdapters.MsdataJoinMsdataunTableAdapter()
        Dim tblUn As New DsAspData.MsdataJoinMsdataunDataTable()
        Dim adptr_JWNET As New DsAspDataTableAdapters.msjwnetTableAdapter()
        Dim tblMsJW As dsAspData.msjwnetDataTable = Nothing
        '2010/02/02 ADD E-------------------------------------------------------------------------------------------------

        Dim iKey As Integer = 0
        ' iYb is passed to MsdataYbUpd_ and later to MsdataJwnetUpd_, so a value set in the first
        ' call can reach the second.
        Dim iYb As Integer = 0
        Dim dcMno As Decimal = Decimal.Zero
        Dim sMsg As String = ""
        Dim bErr As Boolean = False
        Dim bWarn As Boolean = False
        Dim bWarnMsg As Boolean = False                                                                               '2010/02/15 ADD 
        Dim sCmb As String = ""
        ' aCol is a breadcrumb: slot 0 holds the stage being written and slot 1 the manifest
        ' number, so the Catch message can say where a failure happened.
        Dim aCol() As String = {"", "", ""}                                                                           '2010/02/02 ADD 
        Dim sLog As String = ""
        Dim timeSpn As TimeSpan = New TimeSpan()
        Dim dtStart As DateTime = Now
        Me.Cursor = Cursors.WaitCursor

        ' The buttons are disabled here and enabled again at the end of the method. The Try blocks
        ' below keep an exception from skipping that re-enable.
        SetEnableBtn_(Me, False)
        ' The first commit deadline is m_iInterval seconds from the start. Later deadlines come
        ' from the 30-second renewal inside the loop.
        Dim dtEdi As DateTime = Now.AddSeconds(m_iInterval)

        ' Each TransactionScope gets a 10-minute timeout (600 seconds). A scope held longer than
        ' that before Complete would be aborted.
        timeSpn = TimeSpan.FromSeconds(10 * 60)                                                                       '2010/02/18 ADD 
        Dim transScope As System.Transactions.TransactionScope = Nothing

        ' Transactions are used only when GetTrans returns True. Without a scope, each adapter
        ' Update below commits on its own, and nothing is rolled back on a later error.
        If m_cWeb.GetTrans() Then
            transScope = New System.Transactions.TransactionScope(System.Transactions.TransactionScopeOption.Required, timeSpn)
        End If                                                                                                        '2010/02/18 ADD 

        Using adapterMsdata As New DsAspDataTableAdapters.msdataTableAdapter                                          'マニフェスト台帳アダプター
            Try
                ' dr is declared outside the loop, so after an Exit For or an exception it still
                ' holds the last row visited. The error log near the end of the method relies on
                ' this.
                For Each dr In dgvManiR18.SelectedRows
                    If Not transScope Is Nothing Then
                        ' Completing and disposing the scope commits every row written so far.
                        ' Edi_UpLoad then runs on that committed data before a fresh scope starts
                        ' for the following rows.
                        If Now > dtEdi Then
                            transScope.Complete()
                            transScope.Dispose()

                            m_cWeb.Edi_UpLoad()
                            Application.DoEvents()

                            Me.Cursor = Cursors.WaitCursor

                            transScope = New System.Transactions.TransactionScope(System.Transactions.TransactionScopeOption.Required, timeSpn)

                            ' After the first cut, cuts come every 30 seconds. With m_iInterval =
                            ' 120, the first commit happens at the first row started after 2:00,
                            ' then after 2:30, 3:00 and so on. The time is checked only between
                            ' rows, so one row is never split across scopes.
                            dtEdi = Now.AddSeconds(30)
                        End If
                    End If

                    '2010/02/02 ADD S---------------------------------------------------------------------------------------
                    sLog = ""
                    ' The per-row breadcrumbs are reset so that a failure is reported against this
                    ' row and not against the previous one.
                    aCol(0) = ""
                    drR18 = Nothing

                    ' A key that does not parse leaves iKey at 0, which FindByAutoNum then has to
                    ' resolve. drR18 is read below with no check for Nothing.
                    Integer.TryParse(dr.Cells(WEBDOWN_KEY_R18).Value.ToString(), iKey)                                '2010/02/02 ADD 

                    Decimal.TryParse(dr.Cells("MnoR18").Value.ToString(), dcMno)                                      '2010/02/02 ADD 

                    drR18 = m_dtR18.FindByAutoNum(iKey)

                    sLog += iKey.ToString() & vbTab & dcMno & vbTab                                                   '2010/02/02 ADD 

                    '2010/02/02 ADD E---------------------------------------------------------------------------------------

                    If drR18.ErrKbn > 0 Then
                        sLog += "NG1" & vbTab                                                                          '2010/02/02 ADD 

                        bErr = True
                        sMsg = "取込みできないマニフェストが含まれます。"
                        Exit For
                    End If

                    ' The warning question is asked at most once per run. Answering Yes lets every
                    ' later warned row through without asking again. Answering No stops the loop
                    ' without setting bErr, so rows already written are still committed.
                    If (Not bWarn) AndAlso drR18.WarnKbn > 0 Then
                        bWarn = True
                        sMsg = "取込みできますが、完全でないマニフェストが含まれます。" & vbNewLine
                        sMsg += "取込みしますか？"

                        If MessageBox.Show(sMsg, WEBDOWN_MSG_TITLE, MessageBoxButtons.YesNo, MessageBoxIcon.Question,          '2010/02/03 UPD 
                                           MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                            sLog += "NG2" & vbTab                                                                  '2010/02/02 ADD 

                            bWarnMsg = True                                                                           '2010/02/15 ADD 
                            Exit For
                        End If
                    End If

                    'マニフェスト台帳
                    aCol(0) = "drR00"                                                                                 '2010/02/04 ADD 

                    '2010/02/23 ADD S---------------------------------------------------------------------------------------
                    MsdataTryParse_(adapterMsdata, tblMsdata, drMsdata, drR18.web_KeyNum, drR18.Mno)                  '管理番号に紐づく台帳を特定
                    '2010/02/23 ADD E---------------------------------------------------------------------------------------

                    '2010/02/04 ADD S---------------------------------------------------------------------------------------
                    aCol(1) = drR18.Mno.ToString()
                    sLog += "drR00.KeyNum:" & drR18.web_KeyNum.ToString & vbTab
                    sLog += "drR00.Mno:" & aCol(1) & vbTab
                    '2010/02/04 ADD E---------------------------------------------------------------------------------------

                    '単一種類 新規マニフェスト発行できないのでカーソル移動時はチェックを入れないようにする
                    Dim sKeyAspData As String = Nothing
                    ' key_num comes from the ledger row found by MsdataTryParse_. A refusal stops
                    ' the loop with bWarnMsg rather than bErr, so rows processed before it are
                    ' committed.
                    If Not Me.IsMsdataKindAdd_(drR18.Mno, drMsdata.key_num, drR18.db_KindCode, sKeyAspData) Then

                        sLog += "MultiKind:" & aCol(1) & vbTab
                        sMsg = "マニフェストに複数の種類ができるか、" & vbNewLine
                        sMsg += "マニフェスト連動後イチローにて登録が行われていません。" & vbNewLine
                        sMsg += "登録番号：" & drMsdata.key_num.ToString & "　マニフェスト番号：" & drR18.Mno.ToString & vbNewLine
                        sMsg += "廃棄物種類(JW)：" & drR18.BunName & "（" & drR18.Lkind & drR18.Mkind & drR18.Skind & "）"
                        MessageBox.Show(sMsg, WEBDOWN_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        bWarnMsg = True
                        Exit For
                    End If

                    '#12159 2018/01/23　削除フラグが立っている場合の処理を追加
                    If drR18.DeleteFlg = 1 Then
                        ' A row marked for deletion skips all the update steps. The deletes run
                        ' only when MsdataTryParse_ found a ledger row, so a manifest with no
                        ' ledger entry is simply skipped.
                        sLog += "delete:" & aCol(1) & vbTab
                        '2018/02/08 #12222 ]号対応 削除フラグ立っている場合drR18.KeyNumは0のため、drMsdata要素属性にてDelete処理を行う

                        '#6187 2015/12/02 初回取込み時に削除されていたマニは取込まない
                        If tblMsdata.Count > 0 Then
                            qryUpDB.DeleteQueryMsdataMno(dcMno)                                                       '#6187 2015/12/02 マニフェスト削除時毎回WebデータからMsdataを消す様に処理を変更
                            qryUpDB.DeleteQueryMsdatadelMno(dcMno)                                                    '#7612 2015/06/14 追加 削除されたマニを表示しない様に、削除処理を変更
                            SanpaiAspUpload_(drMsdata, 3)                                                             'パラメータ3に削除と書き込み、最後のテーブルを削除へ書き換え
                        End If
                    Else
                        ' dtStart is taken once per manifest and used for u_date, MsdataUnUpd_ and
                        ' MsdataKindUpd_, so all writes for one manifest carry the same time.
                        dtStart = Now                                                                                 '2010/02/15 ADD 

                        '基本情報
                        aCol(0) = "drR18"                                                                             '2010/02/04 ADD 

                        ' The Msdata*Upd_ calls up to the first adapter Update all change drMsdata
                        ' in memory. The sections are applied in a fixed order, and the aCol
                        ' breadcrumb is advanced before each one.
                        MsdataKihonUpd_(tblMsdata, drMsdata, drR18)                                                   '2010/02/22 ADD 
                        sLog += "drR18:Ok" & vbTab                                                                    '2010/02/02 ADD 

                        '医療機関
                        '2010/02/02 ADD S-------------------------------------------------------------------------------
                        aCol(0) = "drR02"                                                                             '2010/02/04 ADD 

                        MsdataYbUpd_(drMsdata, drR18.Mno, iYb)
                        sLog += "drR02:Ok" & vbTab                                                                    '2010/02/02 ADD 

                        '排出者以下
                        aCol(0) = "drR04"                                                                             '2010/02/04 ADD 

                        MsdataLsUpd_(drMsdata, dcMno) '処分受託者以下

                        sLog += "drR04:Ok" & vbTab                                                                    '2010/02/02 ADD 

                        '処分場所   
                        aCol(0) = "drR13"                                                                             '2010/02/04 ADD 

                        MsdataSsUpd_(drMsdata, dcMno) '処分場所以下
                        sLog += "drR13:Ok" & vbTab                                                                    '2010/02/02 ADD 

                        '備考（連絡事項）
                        aCol(0) = "drR05"                                                                             '2010/02/04 ADD 

                        MsdataRenUpd_(drMsdata, dcMno)
                        sLog += "drR05:Ok" & vbTab                                                                    '2010/02/02 ADD 
                        '2010/02/02 ADD E-------------------------------------------------------------------------------

                        '廃棄物情報欄
                        aCol(0) = "drR06"                                                                             '2010/02/04 ADD 

                        MsdataMemoUpd_(drMsdata, dcMno)
                        sLog += "drR06:Ok" & vbTab                                                                    '2010/02/02 ADD 

                        '運搬以下
                        aCol(0) = "drR99"                                                                             '2010/02/04 ADD 

                        drMsdata.u_date = dtStart                                                                     '2010/02/15 ADD 
                        drMsdata.u_tanto = My.Settings.UserID

                        ' The first Update saves the basic, Yb, Ls, Ss, Ren and Memo sections
                        ' together. The second Update below saves what MsdataUnUpd_ adds.
                        adapterMsdata.Update(tblMsdata)
                        sLog += "drR99:Ok" & vbTab                                                                    '2010/02/02 ADD 

                        '運搬　'2010/02/01 ADD S------------------------------------------------------------------------
                        aCol(0) = "drR19"                                                                             '2010/02/04 ADD 

                        '2010/02/02 ADD S-------------------------------------------------------------------------------
                        MsdataUnUpd_(drMsdata, drR18, adptr_UN, tblUn, dtStart)
                        adapterMsdata.Update(tblMsdata)
                        sLog += "drR19:Ok" & vbTab                                                                    '2010/02/02 ADD 
                        '2010/02/02 ADD E-------------------------------------------------------------------------------
                        '2010/02/01 ADD E-------------------------------------------------------------------------------

                        aCol(0) = "drUpload"                                                                          '2010/02/04 ADD 

                        ' The upload runs after both ledger Updates, so it sees the saved row. The
                        ' delete branch above calls the same method with 3 instead of 2.
                        SanpaiAspUpload_(drMsdata, 2)                                                                 'パラメータ3に修正と書き込み

                        sLog += "drUpload:Ok"                                                                         '2010/02/02 ADD 

                        '#8827,#10034 2017/06/12 マニフェスト種類と詳細の管理品目情報整合確認処理・値追加
                        aCol(0) = "drMsKind"
                        ' sCmb is passed along to MsdataKindUpd_. Any text it holds when the run
                        ' succeeds is shown to the user after the import.
                        MsdataKindUpd_(drMsdata, drR18.SJedino, sCmb, dtStart)

                        sLog += "drMsKind:Ok" & vbTab

                        'JWNET'
                        If IsUketukeVisible_() AndAlso                                                                '2010/02/04 UPD 
                            CSMSDB.IsExistsTable(S_TABLE) Then                                                        '2010/02/04 ADD 

                            ' The JWNET table is touched only when IsUketukeVisible_ returns True
                            ' and table S_TABLE exists in the database. Otherwise that table is
                            ' left as it was.
                            tblMsJW = adptr_JWNET.GetDataByKey(drMsdata.key_num)
                            MsdataJwnetUpd_(tblMsdata, drMsdata, drR18, tblMsJW, iYb) '2010/02/15 ADD
                            adptr_JWNET.Update(tblMsJW)                                                               '2010/02/09 ADD 
                        End If

                        '2010/02/04 ADD S---------------------------------------------------------------------------------
                        aCol(0) = "drScaleHed"
                        ' Both white-form number checks run only for rows whose web_ShiroNumber is
                        ' 0, and the ledger is saved again only when a setter reports a change.
                        If drR18.web_ShiroNumber = 0 AndAlso SetShiroNo_(drR18.Mno, drMsdata) Then '既に白表が生成された物が存在するかをチェック（標準白表）

                            adapterMsdata.Update(tblMsdata)
                        End If

                        '2014/06/20
                        If drR18.web_ShiroNumber = 0 AndAlso SetShiroNoEx_(drR18.Mno, drMsdata) Then '既に白表が生成された物が存在するかをチェック（標準白表）

                            adapterMsdata.Update(tblMsdata)
                        End If

                        'ユーザオリジナル白表があった場合のリレーション処理追加          '#14128 2019/04/30
                        '2019/09/11 #15273 尼マニ白表のDI発行　該当ソースのメソッド化
                        If UserOriginal_(drMsdata) Then

                            ' The ledger is saved after UserOriginal_ only when it returns True,
                            ' in the same way as the two white-form checks above.
                            adapterMsdata.Update(tblMsdata)
                        End If
                        '2014/06/20

                        '2010/02/04 ADD E---------------------------------------------------------------------------------

                        sLog += "drScaleHed:Ok" & vbTab
                        ' The per-row log line is written only for rows that finished every
                        ' section. Deleted rows and rows that stopped early are logged only in the
                        ' summary or the Catch.
                        Cls_WebData.DebugLog(sLog, Nothing)
                    End If
                Next

                '2010/02/03 ADD S-----------------------------------------------------------------------------------
                sLog = ""

                ' The success message replaces sMsg only when the run was neither failed nor
                ' interrupted. Otherwise sMsg keeps the last message set in the loop.
                If Not bErr AndAlso Not bWarnMsg Then                                                                 '2010/02/15 UPD 
                    sLog += "Complet" & vbTab

                    sMsg = "取込みに成功しました。"
                    bErr = False                                                                                      '2010/02/15 ADD 
                End If

                sLog += "bErr:" & bErr.ToString() & vbTab & "bWarn:" & bWarnMsg.ToString()                            '2010/02/15 UPD 
                Cls_WebData.DebugLog(sLog, Nothing)
                '2010/02/03 ADD E-----------------------------------------------------------------------------------

            Catch ex As Exception
                '2010/02/03 ADD S-----------------------------------------------------------------------------------
                sLog += ex.Message
                ' sLog still holds the partial trace of the failing row, so the logged text shows
                ' which sections finished before the exception.
                Cls_WebData.DebugLog(sLog, Nothing)

                sMsg = "発生場所：" & aCol(0) & vbNewLine
                sMsg += "マニ番号：" & aCol(1) & vbNewLine
                sMsg += ex.Message
                MessageBox.Show(sMsg, WEBDOWN_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                ' Setting bErr stops the scope being completed below, so every row written since
                ' the last timed commit is rolled back.
                bErr = True

                sMsg = "取込みに失敗しました。"
                '2010/02/03 ADD E-----------------------------------------------------------------------------------
            End Try
        End Using

        Try
            ' Complete is called only when no error occurred. Disposing a scope that was not
            ' completed rolls back its work.
            If Not transScope Is Nothing AndAlso Not bErr Then                                                        '2010/07/13 UPD 
                transScope.Complete()                                                                                 '2010/02/18 ADD 
            End If                                                                                                    '2010/02/18 ADD 

        Catch ex As Exception
            MessageBox.Show(ex.Message, WEBDOWN_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Error)               '2010/02/18 ADD 
            bErr = True                                                                                               '2010/02/18 ADD ※
            sMsg = "取込みに失敗しました。"
        End Try

        Try
            If Not transScope Is Nothing Then                                                                         '2010/02/18 ADD 
                ' Dispose is where a completed scope actually commits, so it can throw even after
                ' Complete succeeded.
                transScope.Dispose()                                                                                  '2010/02/18 ADD 
            End If                                                                                                    '2010/02/18 ADD 

        Catch ex As Exception
            MessageBox.Show(ex.Message, WEBDOWN_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Error)               '2010/02/18 ADD 
            bErr = True                                                                                               '2010/02/18 ADD ※
            ' An aborted scope took the rows back: the run is told as failed, not as the success set above.
            sMsg = "取込みに失敗しました。"
        End Try

        ' A successful run uploads the EDI data. A failed run calls EraseCsvData instead, so the
        ' failed batch is not uploaded.
        If Not bErr Then
            m_cWeb.Edi_UpLoad()                                                                                       '2010/02/18 ADD 
        Else
            m_cWeb.EraseCsvData()                                                                                     '2014/05/28
        End If

        '2010/02/03 ADD S-------------------------------------------------------------------------------------------------
        If Not bErr AndAlso sCmb.Length > 0 Then
            sCmb = "マニフェスト詳細データの内容が変更されました。" & vbNewLine & sCmb
            sCmb += "取込み完了後、マニフェストの修正が必要な場合は変更して下さい。"

            MessageBox.Show(sCmb, WEBDOWN_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        '2010/02/03 ADD E-------------------------------------------------------------------------------------------------

        If bErr Then                                                                                                  '2010/02/15 ADD 
            'エラーが存在した場合クルー内容を出力する　20140728
            For Each c As DataGridViewCell In dr.Cells
                ' These cells come from the last row visited by the loop, which is normally the
                ' row that failed, and each column name is logged with its value.
                Cls_WebData.DebugLog(dgvManiR18.Columns(c.ColumnIndex).Name & vbTab & c.Value.ToString, Nothing)
            Next
        ElseIf bWarnMsg Then                                                                                          '2010/02/03 ADD 
            ' An interrupted run (warning declined or kind refused) ends with the interruption
            ' message instead of the last message set in the loop.
            sMsg = "取込みを中断しました。"
        End If

        ' These objects are disposed by hand because they live outside any Using block.
        qryUpDB.Dispose()                                                                                             '2010/02/10 ADD 
        adptr_JWNET.Dispose()                                                                                         '2010/02/02 ADD 
        adptr_UN.Dispose()                                                                                            '2010/02/02 ADD 

        tblUn.Dispose()                                                                                               '2010/02/23 ADD 

        If Not tblMsdata Is Nothing Then tblMsdata.Dispose()                                                          '2010/02/02 ADD 
        If Not dr Is Nothing Then dr.Dispose()                                                                        '2010/02/02 ADD 

        If Not tblMsJW Is Nothing Then tblMsJW.Dispose()                                                              '2010/02/04 ADD 

        '#6532 2015/09/28　最終マニの取込み時、再び取込みテーブルのデータ件数を表示
        '2015/12/02 #6187 初回処理の時、削除されていたマニは取込まない対応の為、msdata_delテーブルを消さないように修正 
        '#7612 2015/06/14 追加 削除されたマニを表示しない様に、削除処理を変更
        If m_tagPara.iManiKind > 0 AndAlso m_tagPara.iManiKind = 5 Then
            ' When iManiKind is 5, the R18 grid is cleared and filled again after the import.
            ClearDataGridView_(1)
            SetManiR18_(False)
        End If

        MessageBox.Show(sMsg, WEBDOWN_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)

        ' m_bUp is set on every path that gets past the early exits at the top, whether the run
        ' succeeded, failed or was interrupted.
        m_bUp = True                                                                                                  '2010/11/07 ADD 
        SetEnableBtn_(Me, True)
        Me.Cursor = Cursors.Default
    End Sub

#End Region 'Function

#Region "Designer Component"

#End Region

End Class
