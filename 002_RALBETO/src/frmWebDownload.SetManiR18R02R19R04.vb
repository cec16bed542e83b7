' Fills four DataGridViews on the form with downloaded manifest records held in m_dtR18, m_dtR02,
' m_dtR19 and m_dtR04. Each field is copied into the cell with the matching name, and cells and
' row headers are coloured to flag lookup errors and warnings. SetManiR18_ builds the main list
' from every R18 record or from a filtered subset, and reports in numManiCnt how many rows it
' added. SetManiR02_, SetManiR19_ and SetManiR04_ each take one manifest number, clear their own
' grid and show only the records whose web_Mno equals it. All four write the record's AutoNum into
' a key column named by a WEBDOWN_KEY_ constant, and colour cells red only when the record's
' ErrFlg is set.
Option Strict On
Option Explicit On

Imports System.Data.SqlClient

Partial Public Class frmWebDownload
    Inherits Form

    ''' <summary>
    ''' マニフェストデータ参照処理(R18)
    ''' </summary>
    Private Sub SetManiR18_(ByVal bAll As Boolean)

        ' Walks m_dtR18 in table order and appends one grid row for each record it keeps. It never
        ' clears dgvManiR18 itself, so any rows already in the grid stay and the new ones follow
        ' them. When bAll is False, a record is kept only if FindManiR18_ returns True for it;
        ' when bAll is True, every record is shown.
        Dim r18 As DataGridViewRow = Nothing

        Dim R18_ As dsSanpaiWEB.dtR18Row = Nothing

        ' Counts only the rows added by this call, so numManiCnt shows how many records this pass
        ' displayed, not the grid's total if the grid already held rows.
        Dim nCnt As Integer = 0

        ' The wait cursor covers the whole fill and is set back to Default only after the loop and
        ' the count update have both finished.
        Me.Cursor = Cursors.WaitCursor

        For Each R18_ In m_dtR18

            '未処理のみ表示
            If bAll = False Then
                ' The filter runs before nCnt is incremented, so a skipped record is neither shown
                ' nor counted.
                If FindManiR18_(R18_) = False Then
                    Continue For
                End If
            End If

            nCnt += 1

            ' Rows.Add() appends an empty row at the end, so index Count - 1 is always the row
            ' just created. Its cells are then addressed by column name, and each name must match
            ' a grid column exactly or the Cells indexer throws.
            dgvManiR18.Rows.Add()
            r18 = dgvManiR18.Rows(dgvManiR18.Rows.Count - 1)

            'R18
            r18.Cells("LayoutNoR18").Value = R18_.LayoutNo
            ' Numeric codes are zero-padded to fixed widths for display: a KinouNo of 7 shows as
            ' "0007" and an Mno of 123 as "00000000123". A value longer than the pattern is
            ' printed in full, not cut.
            r18.Cells("KinouNoR18").Value = R18_.KinouNo.ToString("0000")
            r18.Cells("MnoR18").Value = R18_.Mno.ToString("00000000000")
            r18.Cells("ManiKbnR18").Value = R18_.ManiKbn
            r18.Cells("HagreR18").Value = R18_.Hagre
            r18.Cells("MdateR18").Value = R18_.Mdate
            r18.Cells("UnpanEndFlgR18").Value = R18_.UnpanEndFlg
            r18.Cells("SyobunEndFlgR18").Value = R18_.SyobunEndFlg
            r18.Cells("SaisyuEndFlgR18").Value = R18_.SaisyuEndFlg
            r18.Cells("KakinDayR18").Value = R18_.KakinDay
            r18.Cells("TourokuDayR18").Value = R18_.TourokuDay
            r18.Cells("UnpanEndDayR18").Value = R18_.UnpanEndDay
            r18.Cells("SaisyuEndDayR18").Value = R18_.SaisyuEndDay
            r18.Cells("YoyakuEndDayR18").Value = R18_.YoyakuEndDay
            ' Format "0" adds no padding, so an SyobunEndKbn of 3 shows as "3" and 12 as "12".
            r18.Cells("SyobunEndKbnR18").Value = R18_.SyobunEndKbn.ToString("0")
            r18.Cells("HedinoR18").Value = R18_.Hedino
            r18.Cells("HnameR18").Value = R18_.Hname
            r18.Cells("HynoR18").Value = R18_.Hyno
            r18.Cells("Hadr1R18").Value = R18_.Hadr1
            r18.Cells("Hadr2R18").Value = R18_.Hadr2
            r18.Cells("Hadr3R18").Value = R18_.Hadr3
            r18.Cells("Hadr4R18").Value = R18_.Hadr4
            r18.Cells("HtelR18").Value = R18_.Htel
            r18.Cells("HfaxR18").Value = R18_.Hfax
            r18.Cells("JnameR18").Value = R18_.Jname
            r18.Cells("JynoR18").Value = R18_.Jyno
            r18.Cells("Jadr1R18").Value = R18_.Jadr1
            r18.Cells("Jadr2R18").Value = R18_.Jadr2
            r18.Cells("Jadr3R18").Value = R18_.Jadr3
            r18.Cells("Jadr4R18").Value = R18_.Jadr4
            r18.Cells("JtelR18").Value = R18_.Jtel
            r18.Cells("TourokuR18").Value = R18_.Touroku
            r18.Cells("HikiwataR18").Value = R18_.Hikiwata
            ' Lkind pads to two digits and Tkind to three, so a value of 5 shows as "05" and "005"
            ' respectively.
            r18.Cells("LkindR18").Value = R18_.Lkind.ToString("00")
            r18.Cells("MkindR18").Value = R18_.Mkind
            r18.Cells("SkindR18").Value = R18_.Skind
            r18.Cells("TkindR18").Value = R18_.Tkind.ToString("000")
            r18.Cells("BunNameR18").Value = R18_.BunName
            r18.Cells("KindNameR18").Value = R18_.KindName
            r18.Cells("NameNameR18").Value = R18_.NameName
            r18.Cells("QuantR18").Value = R18_.Quant
            r18.Cells("UnCodeR18").Value = R18_.UnCode
            ' KakuCode and FgCode both pad to two digits, e.g. 4 becomes "04".
            r18.Cells("KakuCodeR18").Value = R18_.KakuCode.ToString("00")
            r18.Cells("KakuQuantR18").Value = R18_.KakuQuant
            r18.Cells("KakuUncdR18").Value = R18_.KakuUncd
            r18.Cells("FgCodeR18").Value = R18_.FgCode.ToString("00")
            r18.Cells("FgNameR18").Value = R18_.FgName
            r18.Cells("FgQuantR18").Value = R18_.FgQuant
            r18.Cells("SJedinoR18").Value = R18_.SJedino
            r18.Cells("SJnameR18").Value = R18_.SJname
            r18.Cells("SJynoR18").Value = R18_.SJyno
            r18.Cells("SJadr1R18").Value = R18_.SJadr1
            r18.Cells("SJadr2R18").Value = R18_.SJadr2
            r18.Cells("SJadr3R18").Value = R18_.SJadr3
            r18.Cells("SJadr4R18").Value = R18_.SJadr4
            r18.Cells("SJtelR18").Value = R18_.SJtel
            r18.Cells("SJfaxR18").Value = R18_.SJfax
            ' SJlno and SJ2lno pad to six digits, e.g. 42 becomes "000042".
            r18.Cells("SJlnoR18").Value = R18_.SJlno.ToString("000000")
            r18.Cells("SJ2edinoR18").Value = R18_.SJ2edino
            r18.Cells("SJ2nameR18").Value = R18_.SJ2name
            r18.Cells("SJ2ynoR18").Value = R18_.SJ2yno
            r18.Cells("SJ2adr1R18").Value = R18_.SJ2adr1
            r18.Cells("SJ2adr2R18").Value = R18_.SJ2adr2
            r18.Cells("SJ2adr3R18").Value = R18_.SJ2adr3
            r18.Cells("SJ2adr4R18").Value = R18_.SJ2adr4
            r18.Cells("SJ2telR18").Value = R18_.SJ2tel
            r18.Cells("SJ2faxR18").Value = R18_.SJ2fax
            r18.Cells("SJ2lnoR18").Value = R18_.SJ2lno.ToString("000000")
            r18.Cells("ShCodeR18").Value = R18_.ShCode.ToString("000")
            r18.Cells("ShNameR18").Value = R18_.ShName
            r18.Cells("SagreR18").Value = R18_.Sagre
            r18.Cells("SdateR18").Value = R18_.Sdate
            r18.Cells("LdateR18").Value = R18_.Ldate
            r18.Cells("SquantR18").Value = R18_.Squant
            r18.Cells("SuncodeR18").Value = R18_.Suncode
            r18.Cells("SunpanR18").Value = R18_.Sunpan
            r18.Cells("SsyaryouR18").Value = R18_.Ssyaryou
            r18.Cells("ShoukokuR18").Value = R18_.Shoukoku
            r18.Cells("StantoR18").Value = R18_.Stanto
            r18.Cells("ShoukokuDayR18").Value = R18_.ShoukokuDay
            r18.Cells("SmemoR18").Value = R18_.Smemo
            r18.Cells("YoyakuKengenR18").Value = R18_.YoyakuKengen
            r18.Cells("SaisyuKisaiR18").Value = R18_.SaisyuKisai
            r18.Cells("TyukanKanriR18").Value = R18_.TyukanKanri
            r18.Cells("SSdateR18").Value = R18_.SSdate
            r18.Cells("SaisyuDayR18").Value = R18_.SaisyuDay
            r18.Cells("SyuseiDayR18").Value = R18_.SyuseiDay
            r18.Cells("DeleteFlgR18").Value = R18_.DeleteFlg
            r18.Cells("DeleteDayR18").Value = R18_.DeleteDay
            r18.Cells("LastDayR18").Value = R18_.LastDay

            ' The count columns are copied as they are, with no formatting and no colouring.
            r18.Cells("R02cntR18").Value = R18_.R02cnt
            r18.Cells("R19cntR18").Value = R18_.R19cnt
            r18.Cells("R04cntR18").Value = R18_.R04cnt
            r18.Cells("R13cntR18").Value = R18_.R13cnt
            r18.Cells("R05cntR18").Value = R18_.R05cnt
            r18.Cells("R06cntR18").Value = R18_.R06cnt
            r18.Cells("R08cntR18").Value = R18_.R08cnt
            r18.Cells("R32cntR18").Value = R18_.R32cnt

            r18.Cells("Other1R18").Value = R18_.Other1
            r18.Cells("Other2R18").Value = R18_.Other2
            r18.Cells("Other3R18").Value = R18_.Other3

            r18.Cells("ErrCntR18").Value = R18_.ErrCnt

            ' The web_ values are written unchanged and never coloured; only the db_ columns below
            ' are checked.
            r18.Cells("web_KeyNumR18").Value = R18_.web_KeyNum
            r18.Cells("web_KindCodeR18").Value = R18_.web_KindCode
            r18.Cells("web_NameCodeR18").Value = R18_.web_NameCode
            r18.Cells("web_FgCodeR18").Value = R18_.web_FgCode
            r18.Cells("web_UnCodeR18").Value = R18_.web_UnCode
            r18.Cells("web_CoCodeR18").Value = R18_.web_CoCode
            r18.Cells("web_ShCodeR18").Value = R18_.web_ShCode
            r18.Cells("web_UkbnR18").Value = R18_.web_Ukbn
            r18.Cells("web_hUnCodeR18").Value = R18_.web_hUnCode
            r18.Cells("web_sUnCodeR18").Value = R18_.web_sUnCode

            r18.Cells("web_ShiroNumberR18").Value = R18_.web_ShiroNumber
            r18.Cells("web_KingNumberR18").Value = R18_.web_KingNumber


            'DBコード名称 発荷主(重量登録時エラーは絞る)
            If R18_.ErrFlg AndAlso R18_.db_Hcode = 0 Then
                ' A code cell turns red only when the record has ErrFlg set and its db_ code is 0,
                ' so a zero code on a record without ErrFlg is shown plainly. SelectionBackColor
                ' is set as well, so the red stays visible while the row is selected.
                r18.Cells("db_HcodeR18").Style.BackColor = Color.Red
                r18.Cells("db_HcodeR18").Style.SelectionBackColor = Color.Red
            End If
            If R18_.ErrFlg AndAlso R18_.db_Jcode = 0 Then
                r18.Cells("db_JcodeR18").Style.BackColor = Color.Red
                r18.Cells("db_JcodeR18").Style.SelectionBackColor = Color.Red
            End If
            ' The code and name are written whether or not the cell was marked, so a red cell
            ' still shows its 0.
            r18.Cells("db_HcodeR18").Value = R18_.db_Hcode
            r18.Cells("db_HnameR18").Value = R18_.db_Hname
            r18.Cells("db_JcodeR18").Value = R18_.db_Jcode
            r18.Cells("db_JnameR18").Value = R18_.db_Jname

            'DBコード名称 収集運搬業者(重量登録時エラーは絞る)
            If R18_.ErrFlg AndAlso R18_.db_Scode = 0 Then
                r18.Cells("db_ScodeR18").Style.BackColor = Color.Red
                r18.Cells("db_ScodeR18").Style.SelectionBackColor = Color.Red
            End If
            If R18_.ErrFlg AndAlso R18_.db_SJcode = 0 Then
                r18.Cells("db_SJcodeR18").Style.BackColor = Color.Red
                r18.Cells("db_SJcodeR18").Style.SelectionBackColor = Color.Red
            End If
            r18.Cells("db_ScodeR18").Value = R18_.db_Scode
            r18.Cells("db_SnameR18").Value = R18_.db_Sname
            r18.Cells("db_SJcodeR18").Value = R18_.db_SJcode
            r18.Cells("db_SJnameR18").Value = R18_.db_SJname

            'DBコード名称
            If m_bEnv Then
                ' When m_bEnv is set, bit 0 of ManiErr is a second reason to mark the kind and
                ' name cells. With ErrFlg set, a ManiErr of 3 (3 And 1 = 1) marks them even when
                ' db_KindCode is non-zero, while a ManiErr of 2 (2 And 1 = 0) does not.
                If R18_.ErrFlg Then
                    If R18_.db_KindCode = 0 OrElse (R18_.ManiErr And 1) <> 0 Then
                        r18.Cells("db_KindCodeR18").Style.BackColor = Color.Red
                        r18.Cells("db_KindCodeR18").Style.SelectionBackColor = Color.Red
                        r18.Cells("db_NameCodeR18").Style.BackColor = Color.Red
                        r18.Cells("db_NameCodeR18").Style.SelectionBackColor = Color.Red
                    End If
                End If
                ' The tooltip depends only on bit 0 of ManiErr, not on ErrFlg. When the bit is
                ' clear, the tooltip is set to an empty string, which removes any earlier text.
                ' The message says the manifest details hold more than one manifest kind, or that
                ' a valuable item exists after manifest linkage.
                If (R18_.ManiErr And 1) <> 0 Then
                    Dim strTip1 As String = ""
                    strTip1 = "マニフェスト詳細に複数マニ種類が存在するか" & vbCrLf
                    strTip1 = strTip1 & "マニフェスト連動後に有価物があります。"
                    r18.Cells("db_KindCodeR18").ToolTipText = strTip1
                Else
                    r18.Cells("db_KindCodeR18").ToolTipText = ""
                End If
            Else
                ' Without m_bEnv, ManiErr is ignored, only a zero db_KindCode under ErrFlg marks
                ' the kind and name cells, and no tooltip is touched.
                If R18_.ErrFlg AndAlso R18_.db_KindCode = 0 Then
                    r18.Cells("db_KindCodeR18").Style.BackColor = Color.Red
                    r18.Cells("db_KindCodeR18").Style.SelectionBackColor = Color.Red
                    r18.Cells("db_NameCodeR18").Style.BackColor = Color.Red
                    r18.Cells("db_NameCodeR18").Style.SelectionBackColor = Color.Red
                End If
            End If
            r18.Cells("db_KindCodeR18").Value = R18_.db_KindCode
            r18.Cells("db_KindNameR18").Value = R18_.db_KindName
            r18.Cells("db_NameCodeR18").Value = R18_.db_NameCode
            r18.Cells("db_NameNameR18").Value = R18_.db_NameName

            '管理項目
            If R18_.ErrFlg AndAlso R18_.db_UnCode = 0 Then
                ' For these management items the red goes on the name cell, not the code cell,
                ' unlike the party code checks above.
                r18.Cells("db_UnNameR18").Style.BackColor = Color.Red
                r18.Cells("db_UnNameR18").Style.SelectionBackColor = Color.Red
            End If
            r18.Cells("db_UnCodeR18").Value = R18_.db_UnCode
            r18.Cells("db_UnNameR18").Value = R18_.db_UnName

            If R18_.ErrFlg AndAlso R18_.db_FgCode = 0 Then
                ' FgCode follows the same rule: ErrFlg plus a zero db_FgCode reddens db_FgNameR18.
                r18.Cells("db_FgNameR18").Style.BackColor = Color.Red
                r18.Cells("db_FgNameR18").Style.SelectionBackColor = Color.Red
            End If
            r18.Cells("db_FgCodeR18").Value = R18_.db_FgCode
            r18.Cells("db_FgNameR18").Value = R18_.db_FgName

            If R18_.ErrFlg AndAlso R18_.db_CoCode = 0 Then
                ' The Co and Sh checks are independent, so one row can have either name cell red,
                ' or both.
                r18.Cells("db_CoNameR18").Style.BackColor = Color.Red
                r18.Cells("db_CoNameR18").Style.SelectionBackColor = Color.Red
            End If
            If R18_.ErrFlg AndAlso R18_.db_ShCode = 0 Then
                r18.Cells("db_ShNameR18").Style.BackColor = Color.Red
                r18.Cells("db_ShNameR18").Style.SelectionBackColor = Color.Red
            End If
            r18.Cells("db_CoCodeR18").Value = R18_.db_CoCode
            r18.Cells("db_CoNameR18").Value = R18_.db_CoName
            r18.Cells("db_ShCodeR18").Value = R18_.db_ShCode
            r18.Cells("db_ShNameR18").Value = R18_.db_ShName
            r18.Cells("db_SlnoR18").Value = R18_.db_Slno

            ' This check also needs a non-zero source Suncode, so a record whose Suncode is 0 is
            ' not flagged even though its db_sUnCode is 0.
            If R18_.ErrFlg AndAlso R18_.Suncode > 0 AndAlso R18_.db_sUnCode = 0 Then
                r18.Cells("db_sUnNameR18").Style.BackColor = Color.Red
                r18.Cells("db_sUnNameR18").Style.SelectionBackColor = Color.Red
            End If
            r18.Cells("db_sUnCodeR18").Value = R18_.db_sUnCode
            r18.Cells("db_sUnNameR18").Value = R18_.db_sUnName

            If R18_.ErrFlg AndAlso R18_.db_ManiKbn = 0 Then
                ' A zero db_ManiKbn under ErrFlg marks the name cell, while the code cell keeps
                ' its normal colour.
                r18.Cells("db_ManiKbnNameR18").Style.BackColor = Color.Red
                r18.Cells("db_ManiKbnNameR18").Style.SelectionBackColor = Color.Red
            End If
            r18.Cells("db_ManiKbnR18").Value = R18_.db_ManiKbn
            r18.Cells("db_ManiKbnNameR18").Value = R18_.db_ManiKbnName

            'ダウンロード後キー
            r18.Cells(WEBDOWN_KEY_R18).Value = R18_.AutoNum

            'エラー
            If R18_.ErrFlg Then
                ' ErrFlg takes precedence over everything else: the header turns red and ErrKbn
                ' and WarnKbn are not looked at.
                r18.HeaderCell.Style.SelectionBackColor = Color.Red
                r18.HeaderCell.Style.BackColor = Color.Red
            Else
                ' Without ErrFlg, an ErrKbn above 1 wins over any warning; otherwise a WarnKbn of
                ' 1 gives blue and a WarnKbn above 1 gives cyan. For example, ErrKbn 2 with
                ' WarnKbn 1 gives gold, and ErrKbn 1 with WarnKbn 2 gives cyan.
                If R18_.ErrKbn > 1 Then
                    r18.HeaderCell.Style.SelectionBackColor = Color.Gold
                    r18.HeaderCell.Style.BackColor = Color.Gold
                ElseIf R18_.WarnKbn = 1 Then
                    r18.HeaderCell.Style.SelectionBackColor = Color.Blue
                    r18.HeaderCell.Style.BackColor = Color.Blue
                ElseIf R18_.WarnKbn > 1 Then
                    r18.HeaderCell.Style.SelectionBackColor = Color.Cyan
                    r18.HeaderCell.Style.BackColor = Color.Cyan
                Else
                    ' Color.Empty gives the header no colour of its own, so it falls back to the
                    ' grid's default header style.
                    r18.HeaderCell.Style.SelectionBackColor = Color.Empty
                    r18.HeaderCell.Style.BackColor = Color.Empty
                End If
            End If

        Next
        ' Set once after the loop, so the control shows the final count; with bAll False and no
        ' matching records it becomes 0.
        numManiCnt.Value = nCnt

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' マニフェストデータ参照処理(R02)
    ''' </summary>
    Private Sub SetManiR02_(ByVal oMno As Object)

        ' If oMno is Nothing or converts to 0, the method returns before Rows.Clear, so dgvManiR02
        ' keeps its previous rows. A value that CDec cannot convert throws here. Only after both
        ' checks pass is the grid cleared and refilled.
        If oMno Is Nothing Then Exit Sub
        If CDec(oMno) = 0 Then Exit Sub

        Me.dgvManiR02.Rows.Clear()

        Dim r02 As DataGridViewRow = Nothing

        Dim daR02 As DataRow() = Nothing
        Dim R02_ As dsSanpaiWEB.dtR02Row = Nothing
        ' The filter text appends oMno's string form, so oMno 12345 gives "web_Mno = 12345".
        ' Select returns the matching rows as an array; an empty array leaves the just-cleared
        ' grid empty.
        daR02 = m_dtR02.Select("web_Mno = " & oMno.ToString)

        ' GetLength(0) is the length of the one-dimensional result, so ii visits every matching
        ' row in the order Select returned them.
        For ii As Integer = 0 To daR02.GetLength(0) - 1

            Me.dgvManiR02.Rows.Add()
            r02 = Me.dgvManiR02.Rows(Me.dgvManiR02.Rows.Count - 1)

            'R02
            R02_ = DirectCast(daR02(ii), dsSanpaiWEB.dtR02Row)
            ' DirectCast succeeds only for rows of the typed dtR02Row class; any other row type
            ' throws InvalidCastException.
            r02.Cells("LayoutNoR02").Value = R02_.LayoutNo
            r02.Cells("KinouNoR02").Value = R02_.KinouNo
            r02.Cells("YbCodeR02").Value = R02_.YbCode
            r02.Cells("YbNameR02").Value = R02_.ybName
            r02.Cells("ErrCntR02").Value = R02_.ErrCnt
            r02.Cells("web_KeyNumR02").Value = R02_.web_KeyNum
            r02.Cells("web_MnoR02").Value = R02_.web_Mno
            r02.Cells("web_YbCodeR02").Value = R02_.web_YbCode

            '　DB読込エラーはリンク切れの為
            If R02_.ErrFlg AndAlso R02_.db_YbCode = 0 Then
                ' Only ErrFlg together with a zero db_YbCode reddens the name cell; the code cell
                ' itself is never coloured.
                r02.Cells("db_YbNameR02").Style.BackColor = Color.Red
                r02.Cells("db_YbNameR02").Style.SelectionBackColor = Color.Red
            End If
            r02.Cells("db_YbCodeR02").Value = R02_.db_YbCode
            r02.Cells("db_YbNameR02").Value = R02_.db_YbName

            'ダウンロード後キー
            r02.Cells(WEBDOWN_KEY_R02).Value = R02_.AutoNum

            'エラー
            If R02_.ErrFlg Then
                ' Each header is set explicitly to red for ErrFlg or to Color.Empty otherwise.
                ' This grid has no gold, blue or cyan levels, unlike the R18 grid.
                r02.HeaderCell.Style.SelectionBackColor = Color.Red
                r02.HeaderCell.Style.BackColor = Color.Red
            Else
                r02.HeaderCell.Style.SelectionBackColor = Color.Empty
                r02.HeaderCell.Style.BackColor = Color.Empty
            End If

        Next

    End Sub

    ''' <summary>
    ''' マニフェストデータ参照処理(R19)
    ''' </summary>
    Private Sub SetManiR19_(ByVal oMno As Object)

        ' As in SetManiR02_, a Nothing or zero oMno returns before Rows.Clear and leaves the old
        ' rows on screen, and a non-numeric value throws from CDec.
        If oMno Is Nothing Then Exit Sub
        If CDec(oMno) = 0 Then Exit Sub

        Me.dgvManiR19.Rows.Clear()

        Dim r19 As DataGridViewRow = Nothing

        Dim daR19 As DataRow() = Nothing
        Dim R19_ As dsSanpaiWEB.dtR19Row = Nothing
        ' Selects the m_dtR19 rows whose web_Mno equals the number, e.g. oMno 987 gives the filter
        ' "web_Mno = 987". A manifest with several R19 rows gets one grid row for each.
        daR19 = m_dtR19.Select("web_Mno = " & oMno.ToString)

        For ii As Integer = 0 To daR19.GetLength(0) - 1

            Me.dgvManiR19.Rows.Add()
            r19 = Me.dgvManiR19.Rows(Me.dgvManiR19.Rows.Count - 1)

            'R19
            R19_ = DirectCast(daR19(ii), dsSanpaiWEB.dtR19Row)
            ' Unlike the R18 grid, the numeric fields here are copied without padding, except
            ' Ujno.
            r19.Cells("LayoutNoR19").Value = R19_.LayoutNo
            r19.Cells("KinouNoR19").Value = R19_.KinouNo
            r19.Cells("MnoR19").Value = R19_.Mno
            r19.Cells("KukanR19").Value = R19_.Kukan
            r19.Cells("TedinoR19").Value = R19_.Tedino
            r19.Cells("TnameR19").Value = R19_.Tname
            r19.Cells("TynoR19").Value = R19_.Tyno
            r19.Cells("Tadr1R19").Value = R19_.Tadr1
            r19.Cells("Tadr2R19").Value = R19_.Tadr2
            r19.Cells("Tadr3R19").Value = R19_.Tadr3
            r19.Cells("Tadr4R19").Value = R19_.Tadr4
            r19.Cells("TtelR19").Value = R19_.Ttel
            r19.Cells("TfaxR19").Value = R19_.Tfax
            r19.Cells("TlnoR19").Value = R19_.Tlno
            r19.Cells("T2edinoR19").Value = R19_.T2edino
            r19.Cells("T2nameR19").Value = R19_.T2name
            r19.Cells("T2ynoR19").Value = R19_.T2yno
            r19.Cells("T2adr1R19").Value = R19_.T2adr1
            r19.Cells("T2adr2R19").Value = R19_.T2adr2
            r19.Cells("T2adr3R19").Value = R19_.T2adr3
            r19.Cells("T2adr4R19").Value = R19_.T2adr4
            r19.Cells("T2telR19").Value = R19_.T2tel
            r19.Cells("T2faxR19").Value = R19_.T2fax
            r19.Cells("T2lnoR19").Value = R19_.T2lno
            r19.Cells("UhCodeR19").Value = R19_.UhCode
            r19.Cells("UtantoR19").Value = R19_.Utanto
            r19.Cells("UsyaryouR19").Value = R19_.Usyaryou
            r19.Cells("UedinoR19").Value = R19_.Uedino
            r19.Cells("UnameR19").Value = R19_.Uname
            ' Ujno pads to three digits, so 5 shows as "005".
            r19.Cells("UjnoR19").Value = R19_.Ujno.ToString("000")
            r19.Cells("UjkbnR19").Value = R19_.Ujkbn
            r19.Cells("UjnameR19").Value = R19_.Ujname
            r19.Cells("UjynoR19").Value = R19_.Ujyno
            r19.Cells("Ujadr1R19").Value = R19_.Ujadr1
            r19.Cells("Ujadr2R19").Value = R19_.Ujadr2
            r19.Cells("Ujadr3R19").Value = R19_.Ujadr3
            r19.Cells("Ujadr4R19").Value = R19_.Ujadr4
            r19.Cells("UjtelR19").Value = R19_.Ujtel
            r19.Cells("TagreR19").Value = R19_.Tagre
            r19.Cells("TdateR19").Value = R19_.Tdate
            r19.Cells("TtantoR19").Value = R19_.Ttanto
            r19.Cells("TsyaryouR19").Value = R19_.Tsyaryou
            r19.Cells("TquantR19").Value = R19_.Tquant
            r19.Cells("TuncodeR19").Value = R19_.Tuncode
            r19.Cells("TyquantR19").Value = R19_.Tyquant
            r19.Cells("TyuncodeR19").Value = R19_.Tyuncode
            r19.Cells("ThtantoR19").Value = R19_.Thtanto
            r19.Cells("TbikouR19").Value = R19_.Tbikou
            r19.Cells("ErrCntR19").Value = R19_.ErrCnt
            r19.Cells("web_KeyNumR19").Value = R19_.web_KeyNum
            r19.Cells("web_MnoR19").Value = R19_.web_Mno
            r19.Cells("web_tUnCodeR19").Value = R19_.web_tUnCode
            r19.Cells("web_yUnCodeR19").Value = R19_.web_yUnCode


            '　DB読込エラーはリンク切れの為
            If R19_.ErrFlg AndAlso R19_.Kukan >= 4 Then
                ' Under ErrFlg, a Kukan of 4 or more reddens the record's own Kukan cell, so a
                ' Kukan of 3 stays plain and 4 turns red.
                r19.Cells("KukanR19").Style.BackColor = Color.Red
                r19.Cells("KukanR19").Style.SelectionBackColor = Color.Red
            End If

            If R19_.ErrFlg AndAlso R19_.db_Tcode = 0 Then
                r19.Cells("db_TcodeR19").Style.BackColor = Color.Red
                r19.Cells("db_TcodeR19").Style.SelectionBackColor = Color.Red
            End If
            ' db_TJcode is checked only when Ujkbn is 1; for any other Ujkbn, a zero db_TJcode is
            ' left uncoloured.
            If R19_.ErrFlg AndAlso R19_.Ujkbn = 1 AndAlso R19_.db_TJcode = 0 Then
                r19.Cells("db_TJcodeR19").Style.BackColor = Color.Red
                r19.Cells("db_TJcodeR19").Style.SelectionBackColor = Color.Red
            End If
            r19.Cells("db_TcodeR19").Value = R19_.db_Tcode
            r19.Cells("db_TnameR19").Value = R19_.db_Tname
            r19.Cells("db_TJcodeR19").Value = R19_.db_TJcode
            r19.Cells("db_TJnameR19").Value = R19_.db_TJname

            '　管理項目(重量入力時絞る)
            If R19_.ErrFlg AndAlso R19_.Tuncode > 0 AndAlso R19_.db_tUnCode = 0 Then
                ' The unit name cell is flagged only when the source Tuncode is above 0, so a
                ' record with Tuncode 0 is never marked here.
                r19.Cells("db_tUnNameR19").Style.BackColor = Color.Red
                r19.Cells("db_tUnNameR19").Style.SelectionBackColor = Color.Red
            End If
            r19.Cells("db_tUnCodeR19").Value = R19_.db_tUnCode
            r19.Cells("db_tUnNameR19").Value = R19_.db_tUnName

            If R19_.ErrFlg AndAlso R19_.Tyuncode > 0 AndAlso R19_.db_yUnCode = 0 Then
                ' Tyuncode and db_yUnCode follow the same rule: a zero source unit code means no
                ' red even when db_yUnCode is 0.
                r19.Cells("db_yUnNameR19").Style.BackColor = Color.Red
                r19.Cells("db_yUnNameR19").Style.SelectionBackColor = Color.Red
            End If
            r19.Cells("db_yUnCodeR19").Value = R19_.db_yUnCode
            r19.Cells("db_yUnNameR19").Value = R19_.db_yUnName

            'ダウンロード後キー
            r19.Cells(WEBDOWN_KEY_R19).Value = R19_.AutoNum

            'エラー
            If R19_.ErrFlg Then
                ' Only red or Color.Empty is used, with no ErrKbn or WarnKbn levels.
                r19.HeaderCell.Style.SelectionBackColor = Color.Red
                r19.HeaderCell.Style.BackColor = Color.Red
            Else
                r19.HeaderCell.Style.SelectionBackColor = Color.Empty
                r19.HeaderCell.Style.BackColor = Color.Empty
            End If

        Next

    End Sub

    ''' <summary>
    ''' マニフェストデータ参照処理(R04)
    ''' </summary>
    Private Sub SetManiR04_(ByVal oMno As Object)

        ' The guard and clearing order match the R02 and R19 methods, so a Nothing or zero oMno
        ' leaves dgvManiR04 showing its previous rows.
        If oMno Is Nothing Then Exit Sub
        If CDec(oMno) = 0 Then Exit Sub

        Me.dgvManiR04.Rows.Clear()

        Dim r04 As DataGridViewRow = Nothing

        Dim daR04 As DataRow() = Nothing
        Dim R04_ As dsSanpaiWEB.dtR04Row = Nothing
        ' Selects the m_dtR04 rows whose web_Mno equals the number; when there is no match, the
        ' grid stays empty after the clear.
        daR04 = m_dtR04.Select("web_Mno = " & oMno.ToString)

        For ii As Integer = 0 To daR04.GetLength(0) - 1

            Me.dgvManiR04.Rows.Add()
            r04 = Me.dgvManiR04.Rows(Me.dgvManiR04.Rows.Count - 1)

            'R04
            R04_ = DirectCast(daR04(ii), dsSanpaiWEB.dtR04Row)
            r04.Cells("LayoutNoR04").Value = R04_.LayoutNo
            r04.Cells("KinouNoR04").Value = R04_.KinouNo
            r04.Cells("SSnameR04").Value = R04_.SSname
            r04.Cells("SSynoR04").Value = R04_.SSyno
            r04.Cells("SSadr1R04").Value = R04_.SSadr1
            r04.Cells("SSadr2R04").Value = R04_.SSadr2
            r04.Cells("SSadr3R04").Value = R04_.SSadr3
            r04.Cells("SSadr4R04").Value = R04_.SSadr4
            r04.Cells("SStelR04").Value = R04_.SStel
            r04.Cells("ErrCntR04").Value = R04_.ErrCnt
            r04.Cells("web_KeyNumR04").Value = R04_.web_KeyNum
            r04.Cells("web_MnoR04").Value = R04_.web_Mno


            '　DB読込エラーはリンク切れの為
            If R04_.ErrFlg AndAlso R04_.db_SScode = 0 Then
                ' The two code checks are independent, so one row can show either cell red, or
                ' both, and each needs ErrFlg.
                r04.Cells("db_SScodeR04").Style.BackColor = Color.Red
                r04.Cells("db_SScodeR04").Style.SelectionBackColor = Color.Red
            End If
            If R04_.ErrFlg AndAlso R04_.db_SSjcode = 0 Then
                r04.Cells("db_SSjcodeR04").Style.BackColor = Color.Red
                r04.Cells("db_SSjcodeR04").Style.SelectionBackColor = Color.Red
            End If
            r04.Cells("db_SScodeR04").Value = R04_.db_SScode
            r04.Cells("db_SSnameR04").Value = R04_.db_SSname
            r04.Cells("db_SSjcodeR04").Value = R04_.db_SSjcode
            r04.Cells("db_SSjnameR04").Value = R04_.db_SSjname

            'ダウンロード後キー
            r04.Cells(WEBDOWN_KEY_R04).Value = R04_.AutoNum

            'エラー
            If R04_.ErrFlg Then
                ' The header is red for ErrFlg and otherwise set to Color.Empty, which returns it
                ' to the grid's default style.
                r04.HeaderCell.Style.SelectionBackColor = Color.Red
                r04.HeaderCell.Style.BackColor = Color.Red
            Else
                r04.HeaderCell.Style.SelectionBackColor = Color.Empty
                r04.HeaderCell.Style.BackColor = Color.Empty
            End If

        Next

    End Sub

End Class
