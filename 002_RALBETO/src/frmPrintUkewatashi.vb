' Previews, prints or saves as PDF a one-page-per-record confirmation sheet, with one A4 portrait
' page for each row selected in the supplied grid. Each page is drawn by PrintPage_ from the
' matching dtR18 row, the dtR05 contact-number rows and the dtR19 carrier-section rows; the caller
' must set all of these through the write-only setters before the form is shown. Load prepares the
' barcode and the page-snapshot array, attaches PrintPage_ to the one shared PrintDocument, and
' binds that document to the preview control. PrintPage_ is called once per page and carries its
' page and row counters across calls, resetting them after the last page. During preview it also
' stores one snapshot per page and fills the page tree, so a later real print can start at any
' page and the toolbar knows the page count.
Option Explicit On

Imports RALBETO.dsSanpaiWEB
Imports RALBETO.CSmsdb
Imports System.Drawing.Printing

Public Class frmPrintUkewatashi
    ' 一覧画面
    Private Const PRINT_TOP   As Integer = 20
    ''' <summary>
    ''' Millimetre position of the form's top-left corner on the paper. PrintPage_ subtracts the
    ''' printer margin from these values when printing for real.
    ''' </summary>
    Private Const PRINT_LEFT  As Integer = 20
    ' ズーム値
    Private Const PRINT_ZOOM_WID As Integer = 1
    ''' <summary>
    ''' These values match the Tag of each item in the tsdZoom drop-down, and
    ''' ToolStripMenuItem_Click selects on them.
    ''' </summary>
    Private Const PRINT_ZOOM_ALL As Integer = 2
    Private Const PRINT_ZOOM_400 As Integer = 3
    Private Const PRINT_ZOOM_300 As Integer = 4
    Private Const PRINT_ZOOM_200 As Integer = 5
    Private Const PRINT_ZOOM_150 As Integer = 6
    Private Const PRINT_ZOOM_125 As Integer = 7
    Private Const PRINT_ZOOM_100 As Integer = 8
    Private Const PRINT_ZOOM_075 As Integer = 9
    Private Const PRINT_ZOOM_050 As Integer = 10
    Private Const PRINT_ZOOM_025 As Integer = 11

    Private Const S_TITLE01 As String = "前回ご請求額"
    Private Const S_TITLE02 As String = "今回ご入金額"
    Private Const S_TITLE03 As String = "値引・その他"
    Private Const S_TITLE04 As String = "繰　越　額"
    Private Const S_TITLE05 As String = "今回ご請求額"
    Private Const S_TITLE06 As String = "消　費　税"
    Private Const S_TITLE07 As String = "税込ご請求額"
    Private Const S_TITLE08 As String = "ご請求累計額"

    Private Const S_SUBTITLE01 As String = "日付"
    Private Const S_SUBTITLE02 As String = "伝票№"
    Private Const S_SUBTITLE03 As String = "品　　　名"
    Private Const S_SUBTITLE04 As String = "税"
    Private Const S_SUBTITLE05 As String = "数　量"
    Private Const S_SUBTITLE06 As String = "単　位"
    Private Const S_SUBTITLE07 As String = "単　価"
    Private Const S_SUBTITLE08 As String = "金　額"
    Private Const S_SUBTITLE09 As String = "交付番号"
    Private Const S_SUBTITLE10 As String = "現　場　名"
    Private Const S_FOTTITLE   As String = "（単位：円）"

    Private Const S_PRINTNAME As String = "受渡確認票"

    Private Const SN_IMGWIDTH As Single = 79.2
    Private Const SN_IMGHEIGHT As Single = 59.4

    Private Const N_SANPAIBILL As Integer = 2000
    Private Const N_JWNETUN    As Integer = 1027

    ' 用紙の向き
    Private Const B_LANDSCAPE   As Boolean = False    '縦向き
    ' スクロール
    Private Const WM_VSCROLL    As Integer = 277
    ''' <summary>
    ''' Windows scroll message and scroll codes, posted to the preview control by
    ''' ppcPreview_MouseWheel to page through a zoomed sheet.
    ''' </summary>
    Private Const WM_HSCROLL    As Integer = 276
    Private Const SB_LINEUP     As Integer = 0
    Private Const SB_LINEDOWN   As Integer = 1
    Private Const SB_PAGEUP     As Integer = 2
    Private Const SB_PAGEDOWN   As Integer = 3

    ''' <summary>
    ''' Single document shared by the preview control, the print dialog and the PDF output, so every
    ''' output goes through PrintPage_.
    ''' </summary>
    Private m_oDoc As New PrintDocument
    Private m_oBc As CBarCodeEx = New CBarCodeEx()
    ''' <summary>
    ''' Each selected row of this grid becomes one page; its MnoR18 cell is the key looked up in the
    ''' three tables.
    ''' </summary>
    Private m_oDgv As DataGridView
    Private m_dtR18 As dtR18DataTable = Nothing
    Private m_dtR19 As dtR19DataTable = Nothing
    Private m_dtR05 As dtR05DataTable = Nothing

    ''' <summary>
    ''' Snapshot of the print counters taken at the start of each preview page. tagSeikyuCopy_ and
    ''' tagSeikyuPaste move only iRow and iPage; Init clears the other fields.
    ''' </summary>
    Private Structure tagPage
        Public iPos   As Integer
        Public iRow   As Integer
        Public iPage  As Integer
        Public iGroup As Integer
        Public bUri   As Boolean
        Public bNyu   As Boolean
        Public Sub Init()
            iPos    = 0
            iRow    = 0
            iPage   = 0
            iGroup  = 0
            bUri    = False
            bNyu    = False
        End Sub
    End Structure
    ''' <summary>
    ''' Indexed by page number counted from 1. Index 0 is created by DoDefaultValue_, and the
    ''' preview grows the array one slot per page.
    ''' </summary>
    Private m_tPage() As tagPage

    ' Printing Variable
    Private m_iPage As Integer = 0
    ''' <summary>
    ''' m_iPage is the page being drawn (from 1) and m_iRow indexes grid.SelectedRows; both persist
    ''' between PrintPage_ calls. m_iMax holds the page count of the last preview pass and bounds
    ''' the navigation buttons and the print dialog range.
    ''' </summary>
    Private m_iMax As Integer = 0
    Private m_iRow As Integer = 0
    Private m_iRalbeto As Integer = 0
    Private m_sUrl As String = ""

    ''' <summary>
    ''' Write-only inputs stored as-is; PrintPage_ reads the grid and the three tables as soon as
    ''' the preview renders.
    ''' </summary>
    Public WriteOnly Property SetDataGrid() As DataGridView
        Set(ByVal value As DataGridView)
            m_oDgv = value
        End Set
    End Property

    Public WriteOnly Property SetDtR18() As dtR18DataTable
        Set(ByVal value As dtR18DataTable)
            m_dtR18 = value
        End Set
    End Property

    Public WriteOnly Property SetDtR19() As dtR19DataTable
        Set(ByVal value As dtR19DataTable)
            m_dtR19 = value
        End Set
    End Property

    Public WriteOnly Property SetDtR05() As dtR05DataTable
        Set(ByVal value As dtR05DataTable)
            m_dtR05 = value
        End Set
    End Property

    Public WriteOnly Property SetRalbetoID() As Integer
        Set(ByVal value As Integer)
            m_iRalbeto = value
        End Set
    End Property
    Public WriteOnly Property SetQrText() As String
        Set(ByVal value As String)
            m_sUrl = value
        End Set
    End Property

    ''' <summary>
    ''' The order matters: m_tPage must exist before any page is drawn, and PrintPage_ must be
    ''' attached before DoPrintPreview_ binds the document to the preview. Otherwise the first
    ''' render would produce no pages. The saved window position is then restored, or the form is
    ''' centred when ofp.Move reports none.
    ''' </summary>
    Private Sub frmPrintUkewatashi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call DoDefaultValue_()
        Call MakeEvents_()
        Call DoPrintPreview_()
        Call SetPdfButton_()

        Dim ofp As New CFormPosEx

        If ofp.Move(Me) = False Then
            'フォームを画面の中央に
            ofp.CenterWindow(Me, Nothing, 0, 0)
        End If
    End Sub

    Private Sub frmPrintUkewatashi_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Dim ofp As New CFormPosEx
        ' Stores the window position that ofp.Move restores on the next Load.
        ofp.Save(Me)
        Me.Dispose()
        Me.Dispose()
    End Sub

    Private Sub tsbPdf_Click(sender As System.Object, e As System.EventArgs) Handles tsbPdf.Click
        doPrintPdf_()
    End Sub

    Private Sub tsbPrint_Click(sender As System.Object, e As System.EventArgs) Handles tsbPrint.Click
        Call DoPrint_()
    End Sub

    Private Sub tsbClose_Click(sender As System.Object, e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub

    Private Sub tstPage_Click(sender As System.Object, e As System.EventArgs) Handles tstPage.Click
    End Sub

    ''' <summary>
    ''' Enter jumps the preview to the typed page. The box is then rewritten from StartPage, so
    ''' "007" becomes "7" and an empty box becomes "1".
    ''' </summary>
    Private Sub tstPage_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles tstPage.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                With ppcPreview
                    If Val(tstPage.Text) > 0 Then
                        ' The box accepts only digits and backspace, so the text is a page number
                        ' counted from 1, while StartPage counts from 0. An empty box or 0 shows
                        ' the first page.
                        .StartPage = CInt(tstPage.Text) - 1
                    Else
                        .StartPage = 0
                    End If
                    tstPage.Text = (.StartPage + 1).ToString
                End With
        End Select
    End Sub

    ''' <summary>
    ''' Marking the key Handled drops it, so only digits and backspace reach the box.
    ''' </summary>
    Private Sub tstPage_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tstPage.KeyPress
        If e.KeyChar < "0"c OrElse e.KeyChar > "9"c Then
            If CStr(e.KeyChar) <> vbBack Then
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Toggles the page-index tree pane. The pane counts as closed when its minimum size or
    ''' splitter distance is 0, and opening it restores a 338-pixel pane with a 25-pixel minimum.
    ''' </summary>
    Private Sub tsbPageIndex_Click(sender As System.Object, e As System.EventArgs) Handles tsbPageIndex.Click
        If SplitContainer1.Panel1MinSize = 0 OrElse _
            SplitContainer1.SplitterDistance = 0 Then

            SplitContainer1.Panel1MinSize = 25
            SplitContainer1.SplitterDistance = 338
        Else
            SplitContainer1.Panel1MinSize = 0
            SplitContainer1.SplitterDistance = 0
        End If
    End Sub

    ''' <summary>
    ''' StartPage counts from 0, so with m_iMax 5 the last page is StartPage 4 and the box shows
    ''' "5".
    ''' </summary>
    Private Sub tsbLast_Click(sender As System.Object, e As System.EventArgs) Handles tsbLast.Click
        With ppcPreview
            .StartPage = m_iMax - 1
            tstPage.Text = (.StartPage + 1).ToString
        End With
    End Sub

    ''' <summary>
    ''' Moves forward only while a later page exists. With m_iMax 3 and StartPage 2, the test 3 &gt;
    ''' 3 fails and the view stays on page 3.
    ''' </summary>
    Private Sub tsbNext_Click(sender As System.Object, e As System.EventArgs) Handles tsbNext.Click
        With ppcPreview
            If m_iMax > .StartPage + 1 Then
                .StartPage += 1
                tstPage.Text = (.StartPage + 1).ToString
            End If
        End With
    End Sub

    ''' <summary>
    ''' Stops at StartPage 0, so the first page cannot be passed going back.
    ''' </summary>
    Private Sub tsbPrev_Click(sender As System.Object, e As System.EventArgs) Handles tsbPrev.Click
        With ppcPreview
            If .StartPage - 1 >= 0 Then
                .StartPage -= 1
                tstPage.Text = (.StartPage + 1).ToString
            End If
        End With
    End Sub

    Private Sub tsbFirst_Click(sender As System.Object, e As System.EventArgs) Handles tsbFirst.Click
        With ppcPreview
            .StartPage = 0
            tstPage.Text = (.StartPage + 1).ToString
        End With
    End Sub

    ''' <summary>
    ''' Attached by MakeEvents_ to every item of the zoom drop-down. The fit-width case divides the
    ''' control width, less 15, by the page width in hundredths of an inch; for example, (842 - 15)
    ''' / 827 gives about 1.0. The other cases set a fixed factor or hand sizing to AutoZoom.
    ''' </summary>
    Private Sub ToolStripMenuItem_Click(sender As Object, e As System.EventArgs)
        Dim o As ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)
        With ppcPreview
            Select Case CInt(o.Tag)
                Case PRINT_ZOOM_WID
                    .Zoom = (.Width - 15) / m_oDoc.DefaultPageSettings.Bounds.Width
                Case PRINT_ZOOM_ALL
                    .AutoZoom = True
                Case PRINT_ZOOM_400
                    .Zoom = 4
                Case PRINT_ZOOM_300
                    .Zoom = 3
                Case PRINT_ZOOM_200
                    .Zoom = 2
                Case PRINT_ZOOM_150
                    .Zoom = 1.5
                Case PRINT_ZOOM_125
                    .Zoom = 1.25
                Case PRINT_ZOOM_100
                    .Zoom = 1
                Case PRINT_ZOOM_075
                    .Zoom = 0.75
                Case PRINT_ZOOM_050
                    .Zoom = 0.5
                Case PRINT_ZOOM_025
                    .Zoom = 0.25
            End Select
        End With
    End Sub

    ''' <summary>
    ''' The Tag holds the 1-based page number written by SetTreeViewRoot_, so page 4 becomes
    ''' StartPage 3 while the box shows 4.
    ''' </summary>
    Private Sub treList_AfterSelect(sender As Object, e As System.Windows.Forms.TreeViewEventArgs) Handles treList.AfterSelect
        Dim iPage As Integer = 0
        ' The blank node at the end of a long list has no Tag and no page.
        If e.Node.Tag Is Nothing Then Return
        Integer.TryParse(e.Node.Tag.ToString, iPage)
        ppcPreview.StartPage = iPage - 1
        PageView_(iPage)
    End Sub

    Private Sub ppcPrintPreview_Click(sender As System.Object, e As System.EventArgs) Handles ppcPreview.Click
    End Sub

    ''' <summary>
    ''' Each left click enlarges the preview by 0.1, and each right click shrinks it by 0.1.
    ''' </summary>
    Private Sub ppcPrintPreview_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ppcPreview.MouseClick
        Dim o As PrintPreviewControl = DirectCast(sender, PrintPreviewControl)
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                With o
                    .Zoom += 0.1
                End With
            Case Windows.Forms.MouseButtons.Right
                With o
                    ' Zoom must stay above 0, so the last step down is not taken.
                    If .Zoom > 0.1 Then .Zoom -= 0.1
                End With
        End Select
    End Sub

    ''' <summary>
    ''' With AutoZoom a whole page fits on screen, so the wheel flips pages through the Prev and
    ''' Next handlers; wheel up (positive Delta) goes back. Once zoomed, the wheel instead scrolls
    ''' one screen up or down by posting WM_VSCROLL with a page code to the control.
    ''' </summary>
    Private Sub ppcPreview_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ppcPreview.MouseWheel
        If e.Delta = 0 Then Exit Sub
        If ppcPreview.AutoZoom = True Then
            If e.Delta > 0 Then
                tsbPrev_Click(tsbPrev, Nothing)
            Else
                tsbNext_Click(tsbPrev, Nothing)
            End If
        Else
            If e.Delta > 0 Then
                CCode.SendMsg(ppcPreview.Handle, WM_VSCROLL, SB_PAGEUP, 0)
            Else
                CCode.SendMsg(ppcPreview.Handle, WM_VSCROLL, SB_PAGEDOWN, 0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' PrintPage_ is attached to the shared document once per Load, so preview, printing and PDF
    ''' output are all drawn by the same routine.
    ''' </summary>
    Private Sub MakeEvents_()
        'イベント設定

        AddHandler m_oDoc.PrintPage, AddressOf PrintPage_

        Dim o As ToolStripMenuItem
        For Each o In tsdZoom.DropDownItems
            AddHandler o.Click, AddressOf ToolStripMenuItem_Click
        Next

    End Sub

    ''' <summary>
    ''' Picks A4 and automatic feed when the printer offers them, sets portrait orientation and
    ''' margins, then binds the document to the preview. The preview then runs PrintPage_ to build
    ''' its pages, which fills m_tPage, the page tree and m_iMax.
    ''' </summary>
    Private Sub DoPrintPreview_()
        ' 用紙の向きとサイズを設定する
        Dim ps As New PaperSize
        Dim psr As New PaperSource

        'プリンターがA4の用紙をサポートしているか調べる
        For Each p As PaperSize In m_oDoc.PrinterSettings.PaperSizes
            If p.Kind = PaperKind.A4 Then
                ps = p
                Exit For
            End If
        Next
        '自動給紙トレイを使えるか調べる
        For Each p As PaperSource In m_oDoc.PrinterSettings.PaperSources
            If p.Kind = PaperSourceKind.AutomaticFeed Then
                psr = p
                Exit For
            End If
        Next

        With m_oDoc
            .DocumentName = S_PRINTNAME
            With .DefaultPageSettings
                .PaperSize = ps        'A4（見つかった場合）
                .PaperSource = psr     '自動給紙（見つかった場合）
                .Landscape = B_LANDSCAPE       '印刷の向き
                ' ハードマージン（1/100インチ）をミリに換算してマージンに設定する
                .Margins.Left = CInt(.HardMarginX * 0.254F)
                .Margins.Top = CInt(.HardMarginY * 0.254F)
            End With
            With ppcPreview
                .Document = m_oDoc
                .UseAntiAlias = True            ' アンチエイリアス処理
            End With
            ' フォーム上のタイトル設定
            Me.Text = .DocumentName & "－" & My.Application.Info.Title      '画面のタイトルは帳票名称とシステムのタイトルをつなげる
        End With

    End Sub

    ''' <summary>
    ''' The barcode bar height and width are set through CentiToPixel from 0.8 and 0.1, and ViewStr
    ''' is switched off before any page is drawn.
    ''' </summary>
    Private Sub DoDefaultValue_()
        ' Barcode
        m_oBc.Height = CentiToPixel(0.8, 2)
        m_oBc.Width = CentiToPixel(0.1, 2)
        m_oBc.ViewStr = False

        ' Page
        ReDim m_tPage(0)
        ' A one-element array gives PrintPage_ a valid slot 0 before the preview grows it with
        ' ReDim Preserve.
        m_tPage(0).Init()
    End Sub
    ''' <summary>
    ''' The PDF button is visible only when CPdfPrint.IsPs2Pdf returns True for this machine.
    ''' </summary>
    Private Sub SetPdfButton_()
        Dim objPdf As New CPdfPrint
        tsbPdf.Visible = objPdf.IsPs2Pdf()
    End Sub
    Private Sub GetDataFind_(ByVal iNo As Integer, ByVal iKbn As Integer)

    End Sub

    Private Sub GetFseiDataRow_(ByRef dr As DataRow, ByVal drv As DataRowView)

    End Sub


    ''' <summary>
    ''' ByRef is needed because tagPage is a structure. Passing the array element by reference
    ''' writes the counters into m_tPage itself rather than into a copy.
    ''' </summary>
    Private Sub tagSeikyuCopy_(ByRef tPage As tagPage)
        tPage.iRow = m_iRow
        tPage.iPage = m_iPage
    End Sub
    ''' <summary>
    ''' Restores the counters saved for a page, so a real print can resume at a page the preview has
    ''' already laid out.
    ''' </summary>
    Private Sub tagSeikyuPaste(ByVal tPage As tagPage)
        m_iRow = tPage.iRow
        m_iPage = tPage.iPage
    End Sub

    ''' <summary>
    ''' Draws one sheet per call. Page and row counters advance here, the record for the current
    ''' grid row is fetched, and the header frame, barcode, detail fields, contact numbers and
    ''' carrier sections are drawn in turn. HasMorePages then decides whether another call follows.
    ''' </summary>
    Private Sub PrintPage_(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        Dim o As PrintDocument = CType(sender, PrintDocument)
        Dim dr() As System.Data.DataRow = Nothing
        Dim drR18 As dtR18Row = Nothing
        Dim dMno As Decimal = 0

        ' In preview these offsets are 0, so snXs and snYs equal PRINT_LEFT and PRINT_TOP. When
        ' printing, the margin in mm is subtracted so the form keeps the same place on the paper;
        ' for example, a 6 mm margin gives snXs = 20 - 6 = 14.
        Dim snX As Single = CType(IIf(o.PrintController.IsPreview = False, o.DefaultPageSettings.Margins.Left, 0), Single)
        Dim snY As Single = CType(IIf(o.PrintController.IsPreview = False, o.DefaultPageSettings.Margins.Top, 0), Single)

        Dim snXs As Single = PRINT_LEFT - snX
        Dim snYs As Single = PRINT_TOP - snY

        ' Every coordinate and size in the drawing routines is in millimetres, matching the 184
        ' mm-wide layout in DoPrintHed_.
        e.Graphics.PageUnit = GraphicsUnit.Millimeter

        ' Incremented before use, so the first call of a pass draws page 1.
        m_iPage += 1
        ' On the first call of a real print, this jumps to the requested first page and restores
        ' the row counter saved for it in preview. It relies on a preview pass having stored that
        ' page in m_tPage; for AllPages the counters stay as they are.
        If o.PrintController.IsPreview = False AndAlso m_iPage = 1 Then
            '印刷処理のとき、ユーザーが選択した範囲を取得する
            Select Case o.PrinterSettings.PrintRange
                Case PrintRange.AllPages    ' すべてのページを印刷
                Case PrintRange.CurrentPage ' 開かれているページを印刷
                    m_iPage = CInt(tstPage.Text)
                Case PrintRange.SomePages   ' 範囲に指定した部分のページを印刷
                    m_iPage = o.PrinterSettings.FromPage
                Case PrintRange.Selection   ' 選択している部分を印刷
            End Select
            ' Trace: preview page 3 saved iRow 1, the row of page 2. After pasting, the increment
            ' below moves m_iRow to 2, the row that belongs to page 3.
            Call tagSeikyuPaste(m_tPage(m_iPage))
        End If
        ' ページ数分 保持する
        If o.PrintController.IsPreview = True Then
            ' Grows the snapshot array by one slot per previewed page, keeping earlier pages, and
            ' saves the counters before this page's row increment.
            ReDim Preserve m_tPage(m_iPage)
            m_tPage(m_iPage).Init()

            Call tagSeikyuCopy_(m_tPage(m_iPage))
        End If

        ' One grid row per page, so each page after the first moves to the next selected row.
        If m_iPage > 1 Then

            m_iRow += 1
        End If

        ' Header
        Call DoPrintHed_(e, snXs, snYs)

        ' Every lookup uses the same number: the first matching dtR18 row feeds the header fields,
        ' and dtR05 and dtR19 are filtered on web_Mno.
        dMno = CDec(m_oDgv.SelectedRows(m_iRow).Cells("MnoR18").Value)
        dr = m_dtR18.Select("Mno = " & dMno.ToString)
        drR18 = CType(dr(0), dtR18Row)

        If o.PrintController.IsPreview = True Then
            ' Each previewed page adds one node to the page index tree.
            Call SetTreeViewRoot_(drR18, m_iPage)
        End If

        'バーコード
        m_oBc.Text = drR18.Mno.ToString("00000000000")
        ' The number is padded to eleven digits, the same text DoPrintDetail_ prints in the number
        ' cell.
        m_oBc.MakeBmp()
        m_oBc.CopyToClipboard()
        ' The image is read back from the clipboard, so MakeBmp and CopyToClipboard must run
        ' first. It is stretched to 55 by 8 mm, to the left of the 引渡日 box that starts at x 62.
        ' Mono's clipboard gives no image back; the bitmap itself is drawn then.
        e.Graphics.DrawImage(If(Clipboard.GetImage, m_oBc.Image), snXs, snYs + 31, 55, 8)

        ' The header must be drawn first because it fills shaded cells; drawing it after the
        ' details would paint over their text.
        Call DoPrintDetail_(drR18, e, snXs, snYs)

        ' Sorted by RenNo and by Kukan, because DoPrintDetailR05_ and DoPrintDetailR19_ place each
        ' row by its position in the sequence.
        dr = m_dtR05.Select("web_Mno = " & dMno.ToString, "RenNo ASC")
        Call DoPrintDetailR05_(dr, e, snXs, snYs)
        dr = m_dtR19.Select("web_Mno = " & dMno.ToString, "Kukan ASC")
        Call DoPrintDetailR19_(dr, e, snXs, snYs)

        ' Pages run until the last selected row is drawn. With 3 selected rows, page 3 uses row 2,
        ' which equals 3 - 1, so the pass ends there.
        e.HasMorePages = Not m_iRow = m_oDgv.SelectedRows.Count - 1

        ' A real print can stop earlier. SomePages ends once the page number reaches ToPage, and
        ' CurrentPage prints a single sheet.
        If o.PrintController.IsPreview = False AndAlso e.HasMorePages = True Then
            Select Case o.PrinterSettings.PrintRange
                Case PrintRange.SomePages
                    e.HasMorePages = True
                    If o.PrinterSettings.ToPage <= m_iPage Then
                        e.HasMorePages = False
                    End If
                Case PrintRange.CurrentPage
                    e.HasMorePages = False
            End Select
        End If


        ' At the end of a pass, the preview closes the tree and records the page count for
        ' navigation and for the print dialog. The counters are reset so the next pass (a
        ' re-render, a print or a PDF) starts again at page 1 and row 0.
        If e.HasMorePages = False Then
            If o.PrintController.IsPreview = True Then
                Call SetTreeViewRoot_(Nothing, m_iPage)
                'ページをプレビューするために保持しておく
                m_iMax = m_iPage
                tstPage.Text = "1"
                tslMaxPage.Text = "/ " & m_iMax.ToString
            End If
            ' 初期化
            m_iPage = 0
            m_iRow = 0
        End If

        If Not o Is Nothing Then
            o.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Draws the fixed part of the form: the print date, the title, shaded label cells and ruled
    ''' boxes for hand-over, numbers, producer, carriers, item and disposal site. All positions are
    ''' millimetre offsets from snX and snY, up to a 184 mm right edge. Fills are drawn before
    ''' outlines so the lines stay visible, and DoPrintDetail_ later writes values into the unshaded
    ''' cells.
    ''' </summary>
    Private Sub DoPrintHed_(ByVal e As PrintPageEventArgs, ByVal snX As Single, ByVal snY As Single)
        Dim font1 As New Font("メイリオ", 20)
        Dim font2 As New Font("ＭＳ ゴシック", 9)
        Dim pen1 As New Pen(Color.Black, 0.1)
        Dim sf As New StringFormat
        Dim rect1 As New Rectangle
        Dim rect_ As New SolidBrush(Color.FromArgb(220, 230, 241))

        ' タイトル
        sf.Alignment = StringAlignment.Far
        ' Today's date, right-aligned at x 184 (the form's right edge) and 10 mm above the origin.
        e.Graphics.DrawString(Now.ToString("yyyy年MM月dd日"), font2, Brushes.Black, _
                            snX + 184, snY - 10, sf)

        sf.Alignment = StringAlignment.Center
        e.Graphics.DrawString("確　　　認　　　票", font1, Brushes.Black, _
                                snX + 95, snY, sf)

        ' 引渡日時、引渡担当者、入力担当者
        rect1.X = CInt(snX + 62)      'x座標
        ' The box runs from x 62 to 184 with columns split at 102 and 142, giving three 40 mm
        ' cells. It has a 5 mm shaded heading row and an 8 mm value row at y 31, which
        ' DoPrintDetail_ fills.
        rect1.Y = CInt(snY + 26)      'y座標
        rect1.Width = 122   'width
        rect1.Height = 5    'height
        e.Graphics.FillRectangle(rect_, rect1)
        rect1.X = CInt(snX + 62)      'x座標
        rect1.Y = CInt(snY + 26)      'y座標
        rect1.Width = 122   'width
        rect1.Height = 13   'height
        e.Graphics.DrawRectangle(pen1, rect1)
        e.Graphics.DrawLine(pen1, snX + 62, snY + 31, snX + 184, snY + 31)
        e.Graphics.DrawLine(pen1, snX + 102, snY + 26, snX + 102, snY + 39)
        e.Graphics.DrawLine(pen1, snX + 142, snY + 26, snX + 142, snY + 39)

        sf.Alignment = StringAlignment.Center
        e.Graphics.DrawString("引渡日", font2, Brushes.Black, _
                                snX + 82, snY + 27, sf)
        e.Graphics.DrawString("引渡担当者", font2, Brushes.Black, _
                                snX + 122, snY + 27, sf)
        e.Graphics.DrawString("入力担当者", font2, Brushes.Black, _
                                snX + 162, snY + 27, sf)

        '  連番
        rect1.X = CInt(snX)
        ' Shaded labels sit at x 0, 55, 98 and 141. The white cells between them (28–55, 73–98,
        ' 116–141 and 159–184) receive the number from DoPrintDetail_ and the three contact
        ' numbers from DoPrintDetailR05_.
        rect1.Y = CInt(snY + 42)
        rect1.Width = 28
        rect1.Height = 8
        e.Graphics.FillRectangle(rect_, rect1)
        rect1.X = CInt(snX + 55)
        rect1.Width = 18
        e.Graphics.FillRectangle(rect_, rect1)
        rect1.X = CInt(snX + 98)
        e.Graphics.FillRectangle(rect_, rect1)
        rect1.X = CInt(snX + 141)
        e.Graphics.FillRectangle(rect_, rect1)

        rect1.X = CInt(snX)
        rect1.Y = CInt(snY + 42)   'y座標
        rect1.Width = 184   'width
        rect1.Height = 8    'height
        e.Graphics.DrawRectangle(pen1, rect1)
        e.Graphics.DrawLine(pen1, snX + 28, snY + 42, snX + 28, snY + 50)
        e.Graphics.DrawLine(pen1, snX + 55, snY + 42, snX + 55, snY + 50)
        e.Graphics.DrawLine(pen1, snX + 73, snY + 42, snX + 73, snY + 50)
        e.Graphics.DrawLine(pen1, snX + 98, snY + 42, snX + 98, snY + 50)
        e.Graphics.DrawLine(pen1, snX + 116, snY + 42, snX + 116, snY + 50)
        e.Graphics.DrawLine(pen1, snX + 141, snY + 42, snX + 141, snY + 50)
        e.Graphics.DrawLine(pen1, snX + 159, snY + 42, snX + 159, snY + 50)

        rect1.X = CInt(snX)
        rect1.Y = CInt(snY + 42)   'y座標
        rect1.Width = 28   'width
        rect1.Height = 8    'height
        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Center
        e.Graphics.DrawString("マニフェスト番号", font2, Brushes.Black, _
                              rect1, sf)
        rect1.X = CInt(snX + 55)      'x座標
        rect1.Width = 18   'width
        e.Graphics.DrawString("連絡番号１", font2, Brushes.Black, _
                                rect1, sf)
        rect1.X = CInt(snX + 98)      'x座標
        e.Graphics.DrawString("連絡番号２", font2, Brushes.Black, _
                                rect1, sf)
        rect1.X = CInt(snX + 141)      'x座標
        e.Graphics.DrawString("連絡番号３", font2, Brushes.Black, _
                                rect1, sf)

        ' 排出事業者
        sf.LineAlignment = StringAlignment.Near
        ' A 64 mm block made of two 32 mm groups for the producer and the site. Each group has an
        ' 8 mm name row, a 16 mm address row and an 8 mm phone/fax row, with shaded label columns
        ' from 0 to 41.
        rect1.X = CInt(snX)
        rect1.Y = CInt(snY + 52)
        rect1.Width = 41
        rect1.Height = 64
        e.Graphics.FillRectangle(rect_, rect1)
        rect1.X = CInt(snX + 98)
        rect1.Y = CInt(snY + 76)
        rect1.Width = 18
        rect1.Height = 8
        e.Graphics.FillRectangle(rect_, rect1)
        rect1.Y = CInt(snY + 108)
        e.Graphics.FillRectangle(rect_, rect1)

        rect1.X = CInt(snX)
        rect1.Y = CInt(snY + 52)
        rect1.Width = 184
        rect1.Height = 64
        e.Graphics.DrawRectangle(pen1, rect1)

        e.Graphics.DrawLine(pen1, snX + 28, snY + 60, snX + 184, snY + 60)
        e.Graphics.DrawLine(pen1, snX + 28, snY + 76, snX + 184, snY + 76)
        e.Graphics.DrawLine(pen1, snX, snY + 84, snX + 184, snY + 84)
        e.Graphics.DrawLine(pen1, snX + 28, snY + 92, snX + 184, snY + 92)
        e.Graphics.DrawLine(pen1, snX + 28, snY + 108, snX + 184, snY + 108)

        e.Graphics.DrawLine(pen1, snX + 28, snY + 52, snX + 28, snY + 116)
        e.Graphics.DrawLine(pen1, snX + 41, snY + 52, snX + 41, snY + 116)
        e.Graphics.DrawLine(pen1, snX + 98, snY + 76, snX + 98, snY + 84)
        e.Graphics.DrawLine(pen1, snX + 116, snY + 76, snX + 116, snY + 84)
        e.Graphics.DrawLine(pen1, snX + 98, snY + 108, snX + 98, snY + 116)
        e.Graphics.DrawLine(pen1, snX + 116, snY + 108, snX + 116, snY + 116)

        rect1.X = CInt(snX)
        rect1.Y = CInt(snY + 52)
        rect1.Width = 28
        rect1.Height = 32
        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Center
        e.Graphics.DrawString("排出事業者", font2, Brushes.Black, _
                                rect1, sf)
        rect1.Y = CInt(snY + 84)
        e.Graphics.DrawString("排出事業場", font2, Brushes.Black, _
                                rect1, sf)
        rect1.X = CInt(snX + 28)      'x座標
        rect1.Y = CInt(snY + 52)      'y座標
        rect1.Width = 13   'width
        rect1.Height = 8    'height
        e.Graphics.DrawString("名称", font2, Brushes.Black, _
                                rect1, sf)
        rect1.Y = CInt(snY + 60)      'y座標
        rect1.Height = 16    'height
        e.Graphics.DrawString("所在地", font2, Brushes.Black, _
                                rect1, sf)
        rect1.Y = CInt(snY + 76)      'y座標
        rect1.Height = 8    'height
        e.Graphics.DrawString("ＴＥＬ", font2, Brushes.Black, _
                                rect1, sf)
        rect1.X = CInt(snX + 98)      'x座標
        rect1.Width = 18   'width
        e.Graphics.DrawString("ＦＡＸ", font2, Brushes.Black, _
                                rect1, sf)

        rect1.X = CInt(snX + 28)      'x座標
        rect1.Y = CInt(snY + 84)      'y座標
        rect1.Width = 13   'width
        e.Graphics.DrawString("名称", font2, Brushes.Black, _
                                rect1, sf)
        rect1.Y = CInt(snY + 92)      'y座標
        rect1.Height = 16    'height
        e.Graphics.DrawString("所在地", font2, Brushes.Black, _
                                rect1, sf)
        rect1.Y = CInt(snY + 108)      'y座標
        rect1.Height = 8    'height
        e.Graphics.DrawString("ＴＥＬ", font2, Brushes.Black, _
                                rect1, sf)
        rect1.X = CInt(snX + 98)      'x座標
        rect1.Width = 18   'width
        e.Graphics.DrawString("ＦＡＸ", font2, Brushes.Black, _
                                rect1, sf)

        ' 収集運搬業者１ ～ ４
        sf.LineAlignment = StringAlignment.Near
        ' Four carrier sections of 24 mm each (8 mm name plus 16 mm address), from y 118 to 214.
        ' DoPrintDetailR19_ steps through them with the same pitch.
        rect1.X = CInt(snX)           'x座標
        rect1.Y = CInt(snY + 118)      'y座標
        rect1.Width = 41   'width
        rect1.Height = 96   'height
        e.Graphics.FillRectangle(rect_, rect1)

        rect1.X = CInt(snX)           'x座標
        rect1.Y = CInt(snY + 118)      'y座標
        rect1.Width = 184   'width
        rect1.Height = 96   'height
        e.Graphics.DrawRectangle(pen1, rect1)
        e.Graphics.DrawLine(pen1, snX + 28, snY + 126, snX + 184, snY + 126)
        e.Graphics.DrawLine(pen1, snX, snY + 142, snX + 184, snY + 142)
        e.Graphics.DrawLine(pen1, snX + 28, snY + 150, snX + 184, snY + 150)
        e.Graphics.DrawLine(pen1, snX, snY + 166, snX + 184, snY + 166)
        e.Graphics.DrawLine(pen1, snX + 28, snY + 174, snX + 184, snY + 174)
        e.Graphics.DrawLine(pen1, snX, snY + 190, snX + 184, snY + 190)
        e.Graphics.DrawLine(pen1, snX + 28, snY + 198, snX + 184, snY + 198)

        e.Graphics.DrawLine(pen1, snX + 28, snY + 118, snX + 28, snY + 214)
        e.Graphics.DrawLine(pen1, snX + 41, snY + 118, snX + 41, snY + 214)

        rect1.X = CInt(snX)           'x座標
        rect1.Y = CInt(snY + 118)      'y座標
        rect1.Width = 28   'width
        rect1.Height = 24   'height
        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Center
        e.Graphics.DrawString("収集運搬業者１", font2, Brushes.Black, _
                                rect1, sf)
        rect1.Y = CInt(snY + 142)
        e.Graphics.DrawString("収集運搬業者２", font2, Brushes.Black, _
                                rect1, sf)
        rect1.Y = CInt(snY + 166)
        e.Graphics.DrawString("収集運搬業者３", font2, Brushes.Black, _
                                rect1, sf)
        rect1.Y = CInt(snY + 190)
        e.Graphics.DrawString("収集運搬業者４", font2, Brushes.Black, _
                                rect1, sf)

        rect1.X = CInt(snX + 28)      'x座標
        rect1.Y = CInt(snY + 118)      'y座標
        rect1.Width = 13   'width
        rect1.Height = 8    'height
        e.Graphics.DrawString("名称", font2, Brushes.Black, _
                                rect1, sf)
        rect1.Y = CInt(snY + 126)      'y座標
        rect1.Height = 16    'height
        e.Graphics.DrawString("所在地", font2, Brushes.Black, _
                                rect1, sf)

        rect1.Y = CInt(snY + 142)      'y座標
        rect1.Height = 8    'height
        e.Graphics.DrawString("名称", font2, Brushes.Black, _
                                rect1, sf)
        rect1.Y = CInt(snY + 150)      'y座標
        rect1.Height = 16    'height
        e.Graphics.DrawString("所在地", font2, Brushes.Black, _
                                rect1, sf)

        rect1.Y = CInt(snY + 166)      'y座標
        rect1.Height = 8    'height
        e.Graphics.DrawString("名称", font2, Brushes.Black, _
                                rect1, sf)
        rect1.Y = CInt(snY + 174)      'y座標
        rect1.Height = 16    'height
        e.Graphics.DrawString("所在地", font2, Brushes.Black, _
                                rect1, sf)

        rect1.Y = CInt(snY + 190)      'y座標
        rect1.Height = 8    'height
        e.Graphics.DrawString("名称", font2, Brushes.Black, _
                                rect1, sf)
        rect1.Y = CInt(snY + 198)      'y座標
        rect1.Height = 16    'height
        e.Graphics.DrawString("所在地", font2, Brushes.Black, _
                                rect1, sf)

        ' 品目
        sf.LineAlignment = StringAlignment.Near
        ' The item table has a 5 mm heading row at 216 and an 8 mm value row from 221 to 229. Its
        ' columns break at 41, 104, 124, 144 and 154, the same X values DoPrintDetail_ uses for
        ' its values.
        rect1.X = CInt(snX)           'x座標
        rect1.Y = CInt(snY + 216)      'y座標
        rect1.Width = 184   'width
        rect1.Height = 5   'height
        e.Graphics.FillRectangle(rect_, rect1)

        rect1.X = CInt(snX)           'x座標
        rect1.Y = CInt(snY + 216)      'y座標
        rect1.Width = 184   'width
        rect1.Height = 13   'height
        e.Graphics.DrawRectangle(pen1, rect1)
        e.Graphics.DrawLine(pen1, snX, snY + 221, snX + 184, snY + 221)
        e.Graphics.DrawLine(pen1, snX + 41, snY + 216, snX + 41, snY + 229)
        e.Graphics.DrawLine(pen1, snX + 104, snY + 216, snX + 104, snY + 229)
        e.Graphics.DrawLine(pen1, snX + 124, snY + 216, snX + 124, snY + 229)
        e.Graphics.DrawLine(pen1, snX + 144, snY + 216, snX + 144, snY + 229)
        e.Graphics.DrawLine(pen1, snX + 154, snY + 216, snX + 154, snY + 229)

        sf.Alignment = StringAlignment.Center
        e.Graphics.DrawString("品目", font2, Brushes.Black, _
                                snX + 20.5, snY + 217, sf)
        e.Graphics.DrawString("名称", font2, Brushes.Black, _
                                snX + 72.5, snY + 217, sf)
        e.Graphics.DrawString("荷姿", font2, Brushes.Black, _
                                snX + 114, snY + 217, sf)
        e.Graphics.DrawString("数量", font2, Brushes.Black, _
                                snX + 134, snY + 217, sf)
        e.Graphics.DrawString("単位", font2, Brushes.Black, _
                                snX + 149, snY + 217, sf)
        e.Graphics.DrawString("処分方法", font2, Brushes.Black, _
                                snX + 169, snY + 217, sf)

        '
        ' 処分事業場
        '
        rect1.X = CInt(snX)           'x座標
        ' The disposal-site block runs from y 231 to 263, with an 8 mm name row, a 16 mm address
        ' row and an 8 mm phone/fax row.
        rect1.Y = CInt(snY + 231)      'y座標
        rect1.Width = 41   'width
        rect1.Height = 32   'height
        e.Graphics.FillRectangle(rect_, rect1)
        rect1.X = CInt(snX + 98)      'x座標
        rect1.Y = CInt(snY + 255)      'y座標
        rect1.Width = 18   'width
        rect1.Height = 8    'height
        e.Graphics.FillRectangle(rect_, rect1)

        rect1.X = CInt(snX)           'x座標
        rect1.Y = CInt(snY + 231)      'y座標
        rect1.Width = 184   'width
        rect1.Height = 32   'height
        e.Graphics.DrawRectangle(pen1, rect1)
        e.Graphics.DrawLine(pen1, snX + 28, snY + 239, snX + 184, snY + 239)
        e.Graphics.DrawLine(pen1, snX + 28, snY + 255, snX + 184, snY + 255)
        e.Graphics.DrawLine(pen1, snX + 28, snY + 231, snX + 28, snY + 263)
        e.Graphics.DrawLine(pen1, snX + 41, snY + 231, snX + 41, snY + 263)
        e.Graphics.DrawLine(pen1, snX + 98, snY + 255, snX + 98, snY + 263)
        e.Graphics.DrawLine(pen1, snX + 116, snY + 255, snX + 116, snY + 263)

        rect1.X = CInt(snX)           'x座標
        rect1.Y = CInt(snY + 231)      'y座標
        rect1.Width = 28   'width
        rect1.Height = 32   'height
        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Center
        e.Graphics.DrawString("処分事業場", font2, Brushes.Black, _
                                rect1, sf)

        rect1.X = CInt(snX + 28)      'x座標
        rect1.Width = 13   'width
        rect1.Height = 8    'height
        e.Graphics.DrawString("名称", font2, Brushes.Black, _
                                rect1, sf)

        rect1.Y = CInt(snY + 243)      'y座標
        e.Graphics.DrawString("所在地", font2, Brushes.Black, _
                                rect1, sf)

        rect1.Y = CInt(snY + 255)      'y座標
        e.Graphics.DrawString("ＴＥＬ", font2, Brushes.Black, _
                                rect1, sf)
        rect1.X = CInt(snX + 98)      'x座標
        rect1.Width = 18   'width
        e.Graphics.DrawString("ＦＡＸ", font2, Brushes.Black, _
                                rect1, sf)

        sf.Alignment = StringAlignment.Near             ' 座標の設定を解除

        ' 後始末
        font1.Dispose()        'ＧＤＩリソース開放
        font2.Dispose()        'ＧＤＩリソース開放
        pen1.Dispose()
        sf.Dispose()
        rect_.Dispose()
        Return

    End Sub
    ''' <summary>
    ''' Writes the dtR18 fields into the frame drawn by DoPrintHed_. After the first row, rect1.Y is
    ''' moved relative to its previous value: 31, 42, 52, 60, 76, 84, 92, 108, 221, 231, 239, 255.
    ''' Changing one step therefore shifts every field after it.
    ''' </summary>
    Private Sub DoPrintDetail_(ByVal dr As dtR18Row, ByVal e As PrintPageEventArgs, ByVal snX As Single, ByVal snY As Single)
        Dim font1 As New Font("ＭＳ 明朝", 10.5)
        Dim font2 As New Font("ＭＳ 明朝", 9)
        Dim sf As New StringFormat
        Dim rect1 As New Rectangle
        Dim vbf As String = ""

        ' derail
        sf.Alignment = StringAlignment.Center
        ' Centred on both axes for the hand-over cells and the number cell.
        sf.LineAlignment = StringAlignment.Center
        ' maniffest info
        rect1.X = CInt(snX + 62)      'x座標
        rect1.Y = CInt(snY + 31)      'y座標
        rect1.Width = 40   'width
        rect1.Height = 8    'height
        If dr.Mdate <> "" Then
            ' Mdate holds eight digits. The "0000/00/00" format puts slashes after the fourth and
            ' sixth digits, CDate parses the result, and it is printed with dots. An empty Mdate
            ' leaves the date cell blank.
            vbf = CDate(CInt(dr.Mdate).ToString("0000/00/00").ToString).ToString("yyyy.MM.dd")
            e.Graphics.DrawString(vbf, font2, Brushes.Black, _
                                rect1, sf)
        End If
        rect1.X = CInt(snX + 102)      'x座標
        e.Graphics.DrawString(dr.Hikiwata, font2, Brushes.Black, _
                                rect1, sf)
        rect1.X = CInt(snX + 142)      'x座標
        e.Graphics.DrawString(dr.Touroku, font2, Brushes.Black, _
                                rect1, sf)

        ' マニフェスト番号
        rect1.X = CInt(snX + 28)      'x座標
        ' Moving from the date row at snY+31 to the number row at
        ' snY+42 drawn by DoPrintHed_.
        rect1.Y = CInt(rect1.Y + 11)      'y座標
        rect1.Width = 27   'width
        e.Graphics.DrawString(dr.Mno.ToString("00000000000"), font2, Brushes.Black, _
                                rect1, sf)

        ' 排出事業者
        sf.LineAlignment = StringAlignment.Near
        ' Text starts 1 mm inside the label column line at 41. NoWrap keeps a long name on one
        ' line within the 141 mm cell.
        rect1.X = CInt(snX + 42)      'x座標
        ' The row starts at snY+52, the producer name line.
        rect1.Y = CInt(rect1.Y + 10)      'y座標
        rect1.Width = 141   'width
        sf.Alignment = StringAlignment.Near
        sf.LineAlignment = StringAlignment.Center
        sf.FormatFlags = StringFormatFlags.NoWrap
        e.Graphics.DrawString(dr.Hname, font1, Brushes.Black, _
                                rect1, sf)

        ' The 16 mm address cell holds three lines: Hyno, then Hadr1 to Hadr3 joined together,
        ' then Hadr4.
        vbf = dr.Hyno & vbCrLf
        vbf &= dr.Hadr1 & dr.Hadr2 & dr.Hadr3 & vbCrLf
        vbf &= dr.Hadr4
        rect1.Y = CInt(rect1.Y + 8)      'y座標
        rect1.Height = 16    'height
        e.Graphics.DrawString(vbf, font1, Brushes.Black, _
                                rect1, sf)

        rect1.Y = CInt(rect1.Y + 16)      'y座標
        rect1.Width = 50   'width
        rect1.Height = 8    'height
        e.Graphics.DrawString(dr.Htel, font1, Brushes.Black, _
                                rect1, sf)
        rect1.X = CInt(snX + 117)      'x座標
        e.Graphics.DrawString(dr.Hfax, font1, Brushes.Black, _
                                rect1, sf)

        rect1.X = CInt(snX + 42)      'x座標
        rect1.Y = CInt(rect1.Y + 8)      'y座標
        rect1.Width = 141   'width
        e.Graphics.DrawString(dr.Jname, font1, Brushes.Black, _
                                rect1, sf)

        vbf = dr.Jyno & vbCrLf
        vbf &= dr.Jadr1 & dr.Jadr2 & dr.Jadr3 & vbCrLf
        vbf &= dr.Jadr4
        rect1.Y = CInt(rect1.Y + 8)      'y座標
        rect1.Height = 16    'height
        e.Graphics.DrawString(vbf, font1, Brushes.Black, _
                                rect1, sf)

        rect1.Y = CInt(rect1.Y + 16)      'y座標
        rect1.Width = 50   'width
        rect1.Height = 8    'height
        e.Graphics.DrawString(dr.Jtel, font1, Brushes.Black, _
                                rect1, sf)

        sf.FormatFlags = 0
        sf.LineAlignment = StringAlignment.Near

        '
        ' Detail
        '
        rect1.X = CInt(snX)      'x座標
        ' The jump of 113 takes Y from the producer's phone row at 108 to the item value row at
        ' 221.
        rect1.Y = CInt(rect1.Y + 113)      'y座標
        rect1.Width = 41   'width
        rect1.Height = 8    'height
        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Center
        sf.FormatFlags = StringFormatFlags.LineLimit
        e.Graphics.DrawString(dr.KindName, font2, Brushes.Black, _
                                rect1, sf)
        rect1.X = CInt(snX + 41)      'x座標
        rect1.Width = 63   'width
        e.Graphics.DrawString(dr.NameName, font2, Brushes.Black, _
                                rect1, sf)
        rect1.X = CInt(snX + 104)      'x座標
        rect1.Width = 20   'width
        e.Graphics.DrawString(dr.FgName, font2, Brushes.Black, _
                                rect1, sf)
        ' 数量
        rect1.X = CInt(snX + 124)      'x座標
        ' NoWrap keeps the quantity and unit each on one line in their narrow cells.
        sf.FormatFlags = StringFormatFlags.NoWrap
        ' A positive KakuQuant takes precedence over Quant. "#,##0.###" shows up to three
        ' decimals, so 1234.5 prints as "1,234.5".
        If dr.KakuQuant > 0 Then
            e.Graphics.DrawString(dr.KakuQuant.ToString("#,##0.###"), font2, Brushes.Black, _
                                    rect1, sf)
        Else
            e.Graphics.DrawString(dr.Quant.ToString("#,##0.###"), font2, Brushes.Black, _
                                    rect1, sf)
        End If

        ' The unit code comes from the same source as the quantity above, so KakuQuant is shown
        ' with KakuUncd and Quant with UnCode.
        If dr.KakuQuant > 0 Then
            vbf = GetRalbetoCode(N_JWNETUN, dr.KakuUncd, 1)
        Else
            vbf = GetRalbetoCode(N_JWNETUN, dr.UnCode, 1)
        End If
        rect1.X = CInt(snX + 144)      'x座標
        rect1.Width = 10   'width
        ' The unit cell is only 10 mm wide. The text is tried at 10.5 pt, then 9 pt, then 8 down
        ' to 4 pt, and drawn in the first size for which MeasureStrings reports 1. If even 4 pt
        ' does not fit, nothing is drawn.
        If MeasureStrings(e.Graphics, font1, rect1.Width, vbf) = 1 Then
            e.Graphics.DrawString(vbf, font1, Brushes.Black, _
                                    rect1, sf)
        Else
            If MeasureStrings(e.Graphics, font2, rect1.Width, vbf) = 1 Then
                e.Graphics.DrawString(vbf, font2, Brushes.Black, _
                                        rect1, sf)
            Else
                For i As Integer = 8 To 4 Step -1
                    Dim font3 As New Font("ＭＳ 明朝", i)
                    If MeasureStrings(e.Graphics, font3, rect1.Width, vbf) > 1 Then
                        font3.Dispose()
                    Else
                        e.Graphics.DrawString(vbf, font3, Brushes.Black, _
                                        rect1, sf)
                        Exit For
                    End If
                Next
            End If
        End If

        ' The last column, from 154 to 184, holds ShName under the disposal-method heading.
        rect1.X = CInt(snX + 154)      'x座標
        rect1.Width = 30   'width
        e.Graphics.DrawString(dr.ShName, font2, Brushes.Black, _
                                rect1, sf)

        '
        ' 処分事業場
        '
        sf.FormatFlags = 0
        sf.LineAlignment = StringAlignment.Near
        ' Y moves from the item row at 221 to the disposal-site name row at 231.
        rect1.X = CInt(snX + 42)      'x座標
        rect1.Y = CInt(rect1.Y + 10)      'y座標
        rect1.Width = 141   'width
        rect1.Height = 8    'height

        sf.Alignment = StringAlignment.Near
        sf.LineAlignment = StringAlignment.Center
        sf.FormatFlags = StringFormatFlags.NoWrap
        e.Graphics.DrawString(dr.SJname, font1, Brushes.Black, _
                                rect1, sf)

        ' Three address lines, built the same way as the producer address.
        vbf = dr.SJyno & vbCrLf
        vbf &= dr.SJadr1 & dr.SJadr2 & dr.SJadr3 & vbCrLf
        vbf &= dr.SJadr4
        rect1.Y = CInt(rect1.Y + 8)      'y座標
        rect1.Height = 16    'height
        e.Graphics.DrawString(vbf, font1, Brushes.Black, _
                                rect1, sf)

        rect1.Y = CInt(rect1.Y + 16)      'y座標
        rect1.Width = 50   'width
        rect1.Height = 8    'height
        e.Graphics.DrawString(dr.SJtel, font1, Brushes.Black, _
                                rect1, sf)
        rect1.X = CInt(snX + 117)      'x座標
        e.Graphics.DrawString(dr.SJfax, font1, Brushes.Black, _
                                rect1, sf)
        '
        sf.FormatFlags = 0
        sf.LineAlignment = StringAlignment.Near

        ' 後始末
        font1.Dispose()        'ＧＤＩリソース開放
        font2.Dispose()        'ＧＤＩリソース開放
        sf.Dispose()
        Return

    End Sub

    ''' <summary>
    ''' Draws the contact numbers from the dtR05 rows into the three white cells of the number row.
    ''' </summary>
    Private Sub DoPrintDetailR05_(ByVal drRows() As System.Data.DataRow, ByVal e As PrintPageEventArgs, ByVal snX As Single, ByVal snY As Single)
        Dim font1 As New Font("ＭＳ 明朝", 9)
        Dim font2 As New Font("ＭＳ 明朝", 8)
        Dim sf As New StringFormat
        Dim dr As dtR05Row = Nothing
        Dim rect1 As New Rectangle

        ' 連絡番号
        rect1.X = CInt(snX + 73)      'x座標
        rect1.Y = CInt(snY + 42)      'y座標
        rect1.Width = 25   'width
        rect1.Height = 8    'height
        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Center

        For Each dr In drRows
            ' The first cell starts at x 73, and each row after the first moves 43 mm right,
            ' giving 73, 116 and 159. Placement follows the order of the rows, not the RenNo value
            ' itself, so RenNo 1 and 3 alone land in the first two cells.
            If dr.RenNo > 1 Then rect1.X += 43
            ' If the 9 pt text needs more than one line in 25 mm, it is drawn at 8 pt instead.
            If MeasureStrings(e.Graphics, font1, rect1.Width, dr.RenNum) > 1 Then
                e.Graphics.DrawString(dr.RenNum, font2, Brushes.Black, _
                                rect1, sf)
            Else
                e.Graphics.DrawString(dr.RenNum, font1, Brushes.Black, _
                                rect1, sf)
            End If
        Next

        sf.LineAlignment = StringAlignment.Near

        ' 後始末
        font1.Dispose()        'ＧＤＩリソース開放
        font2.Dispose()        'ＧＤＩリソース開放
        sf.Dispose()
        Return

    End Sub

    ''' <summary>
    ''' Draws each carrier's name and address into the four 24 mm sections.
    ''' </summary>
    Private Sub DoPrintDetailR19_(ByVal drRows() As System.Data.DataRow, ByVal e As PrintPageEventArgs, ByVal snX As Single, ByVal snY As Single)
        Dim font1 As New Font("ＭＳ 明朝", 10.5)
        Dim sf As New StringFormat
        Dim rect1 As New Rectangle
        Dim dr As dtR19Row = Nothing
        Dim i As Integer = 0
        Dim vbf As String = ""

        ' 収集運搬区間
        rect1.X = CInt(snX + 43)      'x座標
        rect1.Y = CInt(snY + 118)     'y座標
        rect1.Width = 141             'width
        rect1.Height = 8              'height
        sf.Alignment = StringAlignment.Near
        sf.LineAlignment = StringAlignment.Center

        For Each dr In drRows
            ' Every row after the first advances 16 mm past the previous address, so names land at
            ' 118, 142, 166 and 190 with addresses 8 mm below each.
            If dr.Kukan > 1 Then
                rect1.Y += 16
                rect1.Height = 8
            End If
            i += 1
            ' i counts the rows, so a row is drawn only while the Kukan values run 1, 2, 3…
            ' without a gap. Rows after a gap are still stepped over but not drawn.
            If i = dr.Kukan Then
                e.Graphics.DrawString(dr.Tname, font1, Brushes.Black, _
                                rect1, sf)
                rect1.Y += 8
                rect1.Height = 16
                vbf = dr.Tyno & vbCrLf
                vbf &= dr.Tadr1 & dr.Tadr2 & dr.Tadr3 & vbCrLf
                vbf &= dr.Tadr4
                e.Graphics.DrawString(vbf, font1, Brushes.Black, _
                                rect1, sf)
            End If
        Next

        sf.LineAlignment = StringAlignment.Near

        ' 後始末
        font1.Dispose()        'ＧＤＩリソース開放
        sf.Dispose()
        Return

    End Sub

    ''' <summary>
    ''' Opens the print dialog limited to pages 1 to m_iMax from the last preview, then prints with
    ''' the chosen settings. PrintPage_ reads the chosen PrintRange, FromPage and ToPage to decide
    ''' where to start and stop.
    ''' </summary>
    Private Sub DoPrint_()
        Dim pdt As PrintDialog = New PrintDialog

        With pdt
            .Document = m_oDoc
            With .PrinterSettings
                .DefaultPageSettings.Landscape = B_LANDSCAPE
            End With
            .AllowSomePages = True
            .AllowCurrentPage = True

            '印刷プレビューで指定された最小値と最大値に初期化する
            .PrinterSettings.MinimumPage = 1
            .PrinterSettings.MaximumPage = m_iMax
            '印刷ダイアログの印刷範囲を最小値から最大値にする
            .PrinterSettings.FromPage = .PrinterSettings.MinimumPage
            .PrinterSettings.ToPage = .PrinterSettings.MaximumPage
            '64ビット環境ではPrintDialogを拡張ダイアログにする
            If IntPtr.Size = 8 Then .UseEXDialog = True
            If .ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                With m_oDoc
                    '印刷ダイアログのプリンタ設定が有効になる
                    .PrinterSettings = pdt.PrinterSettings
                    ' The margins are recomputed because the chosen printer may have different
                    ' hard margins from the one used for preview.
                    .DefaultPageSettings.Margins.Left = CInt(.DefaultPageSettings.HardMarginX * 0.254F)
                    .DefaultPageSettings.Margins.Top = CInt(.DefaultPageSettings.HardMarginY * 0.254F)
                    ' Mono's preview control leaves its PreviewPrintController on the document, so the
                    ' printer's own controller is set back before printing.
                    .PrintController = New StandardPrintController()
                    .Print()
                End With
            End If
        End With
    End Sub
    Private Sub doPrintPdf_()
        Dim oPdf As CPdfPrint = New CPdfPrint
        Me.Cursor = Cursors.WaitCursor
        ' Lets the wait cursor appear before the PDF conversion runs on this thread.
        Application.DoEvents()
        oPdf.PrintToPdf(m_oDoc)
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' With a record, adds a node "(Hedino)Hname" whose Tag is the page number as text, which
    ''' treList_AfterSelect reads back. With Nothing, the pass is closing and a blank untagged node
    ''' is added, but only when the list is longer than the visible rows.
    ''' </summary>
    Private Sub SetTreeViewRoot_(ByVal dr As dtR18Row, ByVal iPage As Integer)
        Dim vbf As String = ""
        With treList
            If dr Is Nothing = False Then
                vbf = "(" & dr.Hedino & ")"
                vbf &= dr.Hname
                .Nodes.Add(vbf)
                .Nodes(.Nodes.Count - 1).Tag = iPage.ToString
            Else
                If .Nodes.Count > .VisibleCount Then
                    .Nodes.Add("")
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Only updates the page box; the caller has already set StartPage.
    ''' </summary>
    Private Sub PageView_(ByVal iPage As Integer)
        tstPage.Text = iPage.ToString
    End Sub

End Class
