' Builds a landscape A4 preview and printout of one of several waste-manifest lists, chosen by the
' list kind set before the form loads. Load reads rows from a comma-separated file into a typed
' table, fixes the title and page setup, and attaches one PrintPage handler that dispatches by
' kind: lists 11 and 21 draw rows from a supplied DataGridView, and every other kind draws from
' the file table. Each PrintPage call draws one page and keeps its place in the shared fields
' m_iPage, m_iRow and m_iKey, so pages must be drawn in order. The preview pass also records each
' page's first row, fills the page tree and sets the page count. A later page-range print relies
' on those records to start at the chosen page.
Imports System.Drawing.Printing

Imports Microsoft.Win32
Imports System.IO
Imports System.Text
Imports System.Data.SqlClient
Imports RALBETO.CAsp

''' <summary>
''' Callers set the write-only properties before showing the form, because Load reads the kind,
''' title, dates and data sources at once and draws nothing afterwards without them.
''' </summary>
Public Class frmPrintPreviewSO
    '帳票のプレビュー用
    Private m_oDoc As System.Drawing.Printing.PrintDocument = New System.Drawing.Printing.PrintDocument()
    '帳票用データテーブル
    Private m_oDt As dsAspTable.dtPrintManiExDataTable = New dsAspTable.dtPrintManiExDataTable()
    ''' <summary>
    ''' Source rows for the notice list (11) and the download list (21). Those page loops read its
    ''' Rows directly, so it has to be set before a preview of either kind.
    ''' </summary>
    Private m_oDgv As DataGridView = Nothing
    ''' <summary>
    ''' For the download list, each grid row looks up its R19 row here to get the carrier name,
    ''' carrier person and carrier end date. Left Nothing, those cells stay blank.
    ''' </summary>
    Private m_oDtR19 As dsSanpaiWEB.dtR19DataTable = Nothing   ' 通知情報印刷用テーブル
    ''' <summary>
    ''' For the download list, each grid row looks up its R13 row here to get the final end date and
    ''' the final contractor. Left Nothing, those cells stay blank.
    ''' </summary>
    Private m_oDtR13 As dsSanpaiWEB.dtR13DataTable = Nothing   ' サマリー報告渡（処分業者）
    ''' <summary>
    ''' Passed to CWebUtl.SystemTitle in Load, and the result is appended to the form caption.
    ''' </summary>
    Private m_iWeb As Integer = CInt(0)
    ''' <summary>
    ''' List kind, one of the PRINT_LST_ values. It chooses the default title, the page routine, the
    ''' header and the row layout.
    ''' </summary>
    Private m_iPrint As Integer = CInt(0)
    ''' <summary>
    ''' Page count, set when the preview reaches the last row. It bounds Next-page stepping, fills
    ''' the page label and sets the print dialog's largest page. Until that point it keeps its
    ''' earlier value.
    ''' </summary>
    Private m_iMax As Integer = CInt(0)             '印刷の最大ページ数
    ''' <summary>
    ''' Report title. A value from SetTitle is kept, and DoPrintName_ fills a default by kind only
    ''' when the title is empty.
    ''' </summary>
    Private m_sPrint As String = ""           ' 印刷帳票
    ''' <summary>
    ''' Start and end of the date range as text. Headers print them only when IsDate accepts them,
    ''' and the range lines need both values to pass.
    ''' </summary>
    Private m_sSta As String = ""
    Private m_sEnd As String = ""
    ''' <summary>
    ''' When True, the quantity and unit come from the party named by final_trader, and not from the
    ''' registration code.
    ''' </summary>
    Private m_bQuant As Boolean = False
    ''' <summary>
    ''' When True, lists 3 to 7 skip any row whose key_num equals that of the row printed just
    ''' before it.
    ''' </summary>
    Private m_bIdent As Boolean = False

    ' 改ページ制御のためのテーブル
    Private m_iRang() As m_PrintPage = Nothing
    ''' <summary>
    ''' One entry per page, indexed by page number from 1, so index 0 holds no page. iRow is the
    ''' first table or grid row of that page, and iKey is the duplicate-check key in force as the
    ''' page begins.
    ''' </summary>
    Private Structure m_PrintPage
        Dim iRow As Integer
        Dim iKey As Integer
    End Structure

    ''' <summary>
    ''' Drawing cursor shared by successive PrintPage calls. m_iPage is the page being drawn, m_iRow
    ''' is the next row to print and m_iKey is the last printed key_num. The page routines reset
    ''' page and row to 0 once they reach the last row or the last requested page, and DoPrint_
    ''' resets all three before it prints.
    ''' </summary>
    Private m_iPage As Integer = 0
    Private m_iRow As Integer = 0
    Private m_iKey As Integer = 0

#Region "印刷用の定数定義"
    '印刷用メッセージボックスタイトル
    Private Const PRINT_MSG_TITLE As String = "ＡＳＰ印刷プレビュー"
    Private Const PRINT_FILE As String = "YoyakuList.dat"
    '拡大印刷
    Private Const PRINT_ZOOM_WID As Integer = 1     'ページ幅
    Private Const PRINT_ZOOM_ALL As Integer = 2     'ページ全体
    Private Const PRINT_ZOOM_400 As Integer = 3     '400%
    Private Const PRINT_ZOOM_300 As Integer = 4     '300%
    Private Const PRINT_ZOOM_200 As Integer = 5     '200%
    Private Const PRINT_ZOOM_150 As Integer = 6     '150%
    Private Const PRINT_ZOOM_125 As Integer = 7     '125%
    Private Const PRINT_ZOOM_100 As Integer = 8     '100%
    Private Const PRINT_ZOOM_075 As Integer = 9     '75%
    Private Const PRINT_ZOOM_050 As Integer = 10    '50%
    Private Const PRINT_ZOOM_025 As Integer = 11    '25%

    '帳票種別
    Private Const PRINT_LST_RESEV As Integer = 1    '送信予約リスト
    Private Const PRINT_LST_TRANS As Integer = 2    '送信済みリスト
    Private Const PRINT_LST_ERR As Integer = 3      'エラーリスト
    Private Const PRINT_LST_CNENT As Integer = 4    '運搬終了未入力リスト
    Private Const PRINT_LST_DNENT As Integer = 5    '処分終了未入力リスト
    Private Const PRINT_LST_UNSNT As Integer = 6    '未送信リスト
    Private Const PRINT_LST_FNENT As Integer = 7    '最終処分終了未入力リスト
    ''' <summary>
    ''' Kinds 11 and 21 read rows from the grid through their own page routines. Every other value,
    ''' including unknown ones, goes to PrintCheckList_.
    ''' </summary>
    Private Const PRINT_LST_AGRE As Integer = 11    '通知情報印刷リスト
    Private Const PRINT_LST_DOWN As Integer = 21    'ダウンロード一覧表の印刷

    ''' <summary>
    ''' These offsets are in millimetres, because every page routine sets PageUnit to Millimeter
    ''' before it draws.
    ''' </summary>
    Private Const PRINT_TOP As Integer = 20         '上は 20mm
    Private Const PRINT_LEFT As Integer = 20        '左は 20mm
#End Region

    Public WriteOnly Property SetWebKbn() As Integer
        Set(ByVal iWKbn As Integer)
            m_iWeb = iWKbn
        End Set
    End Property

    Public WriteOnly Property SetPrint() As Integer
        Set(ByVal iPrint As Integer)
            m_iPrint = iPrint
        End Set
    End Property


    Public WriteOnly Property SetDateSta() As String
        Set(ByVal sDate As String)
            m_sSta = sDate
        End Set
    End Property

    Public WriteOnly Property SetDateEnd() As String
        Set(ByVal sData As String)
            m_sEnd = sData
        End Set
    End Property

    Public WriteOnly Property SetQuanty() As Boolean
        Set(ByVal bQuant As Boolean)
            m_bQuant = bQuant
        End Set
    End Property

    Public WriteOnly Property SetIdentity() As Boolean
        Set(ByVal bIdent As Boolean)
            m_bIdent = bIdent
        End Set
    End Property

    ''' <summary>
    ''' Writes the application-wide My.Settings.UserID and not a field of this form, so the change
    ''' is seen outside this form too.
    ''' </summary>
    Public WriteOnly Property SetUserID() As Integer
        Set(ByVal iID As Integer)
            My.Settings.UserID = iID
        End Set
    End Property

    Public WriteOnly Property SetDgv() As DataGridView
        Set(ByVal Dgv As DataGridView)
            m_oDgv = Dgv
        End Set
    End Property
    ' 通知情報の印刷
    Public WriteOnly Property SetDtR19() As dsSanpaiWEB.dtR19DataTable
        Set(ByVal dt As dsSanpaiWEB.dtR19DataTable)
            m_oDtR19 = dt
        End Set
    End Property

    ' サマリー報告書（処分業者）の設定
    Public WriteOnly Property SetDtR13() As dsSanpaiWEB.dtR13DataTable
        Set(ByVal dt As dsSanpaiWEB.dtR13DataTable)
            m_oDtR13 = dt
        End Set
    End Property
    ''' <summary>
    ''' Supplies the report title. An empty value lets DoPrintName_ choose the default title for the
    ''' kind.
    ''' </summary>
    Public WriteOnly Property SetTitle() As String
        Set(ByVal sTitle As String)
            m_sPrint = sTitle
        End Set
    End Property

    ''' <summary>
    ''' Releases the file table and the print document, then disposes the form itself, so a closed
    ''' instance cannot be shown again.
    ''' </summary>
    Private Sub frmPrintPreviewSO_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Call m_oDt.Dispose()
        Call m_oDoc.Dispose()
        Call MyBase.Dispose()       '自身を破棄(Unload)
    End Sub

    ''' <summary>
    ''' The order of these calls matters. Rows are read and the title fixed before DoPrintPreview_
    ''' hands the document to the preview control, because the title becomes the document name and
    ''' the pages read both. The PrintPage handler is attached after that, in MakeEvents_. This is
    ''' still in time, because the preview control renders its pages only when it first draws, after
    ''' Load.
    ''' </summary>
    Private Sub frmPrintPreviewSO_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Text = Text & CWebUtl.SystemTitle(m_iWeb)

        Call SetDataRead_()                     '帳票用データテーブルに読み込み

        '帳票区分による印刷帳票名称
        Call DoPrintName_()

        Call DoPrintPreview_()                  '印刷プレビューオブジェクトの設定

        Call MakeEvents_()      'イベントハンドラ生成

        ' Calls CFormPosEx.Move for the window position and centres the form when Move returns
        ' False.
        With New CFormPosEx
            If .Move(Me) = False Then
                .CenterWindow(Me)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Printing reuses m_oDoc after the preview has run, so DoPrint_ resets the drawing cursor
    ''' before it starts.
    ''' </summary>
    Private Sub tsbPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbPrint.Click
        Call DoPrint_()                         '帳票を印刷する。
    End Sub

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub

    Private Sub treList_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles treList.AfterSelect
        Dim p As Integer = CInt(0)

        ' The blank node at the end of a long list has no Tag and no page. Page numbers in the tree
        ' start at 1, while StartPage starts at 0.
        If e.Node.Tag Is Nothing Then Return
        ' Tags hold the page number, as a string from SetTreeViewRoot_ or as an Integer from the
        ' other tree builders. ToString brings both to the same text for TryParse.
        Call Integer.TryParse(e.Node.Tag.ToString, p)

        ppcPreview.StartPage = p - 1

        ' The label uses the one-based page number, for example "3/12".
        Call PageView_(p)

    End Sub

    Private Sub ppcPreview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ppcPreview.Click

    End Sub

    Private Sub ppcPreview_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ppcPreview.MouseClick
        ' Each click changes the zoom by 0.1. For example, three left clicks from 1.0 give 1.3
        ' (130%), and a right click from 0.15 gives 0.05.
        With CType(sender, PrintPreviewControl)
            '左クリックで拡大、右クリックで縮小（１０％刻み）
            Select Case e.Button
                Case MouseButtons.Left
                    .Zoom += 0.1
                Case MouseButtons.Right
                    ' Zoom must stay above 0, so the last step down is not taken.
                    If .Zoom > 0.1 Then .Zoom -= 0.1
            End Select
        End With
    End Sub

    '===============================================================================
    '   機能：イベントハンドラ生成
    ' 　戻値：なし
    '  引数：なし
    '===============================================================================
    Private Sub MakeEvents_()
        ' Hooks the single PrintPage dispatcher. Every item in the zoom drop-down goes to one
        ' handler, which reads the item's Tag to tell them apart.
        AddHandler m_oDoc.PrintPage, AddressOf PrintPage_

        'アドレスハンドラに自身のSubルーチンを指定してやる
        For Each itm As ToolStripMenuItem In tsdZoom.DropDownItems
            AddHandler itm.Click, AddressOf pS_ToolStripMenuItem_Click
        Next
    End Sub

    '帳票区分による印刷帳票名称
    Private Sub DoPrintName_()
        ' For known kinds, a title set through SetTitle is kept. An unknown kind clears the title,
        ' and PrintCheckList_ then ends the document on its first page without drawing a header or
        ' any rows.
        Select Case m_iPrint
            Case PRINT_LST_RESEV
                If m_sPrint = "" Then m_sPrint = "送信予約リスト"
            Case PRINT_LST_TRANS
                If m_sPrint = "" Then m_sPrint = "送信済みリスト"
            Case PRINT_LST_ERR
                If m_sPrint = "" Then m_sPrint = "エラーリスト"
            Case PRINT_LST_CNENT
                If m_sPrint = "" Then m_sPrint = "運搬終了未入力リスト"
            Case PRINT_LST_DNENT
                If m_sPrint = "" Then m_sPrint = "処分終了未入力リスト"
            Case PRINT_LST_UNSNT
                If m_sPrint = "" Then m_sPrint = "未送信リスト"
            Case PRINT_LST_FNENT
                If m_sPrint = "" Then m_sPrint = "最終処分未入力リスト"
            Case PRINT_LST_AGRE
                If m_sPrint = "" Then m_sPrint = "通知情報印刷"
            Case PRINT_LST_DOWN
                If m_sPrint = "" Then m_sPrint = "ダウンロード一覧表"
            Case Else
                m_sPrint = ""
        End Select

    End Sub

    '印刷プレビューオブジェクトの設定
    Private Sub DoPrintPreview_()
        ' Takes the last A4 size and the last automatic-feed tray that the default printer lists.
        ' If neither is found, the newly constructed objects stay in place.
        Dim PaperSize As New PaperSize

        Dim SourceType As New PaperSource     '用紙トレイの設定用

        Dim SelPs As System.Drawing.Printing.PaperSize
        For Each SelPs In m_oDoc.PrinterSettings.PaperSizes
            If SelPs.Kind = PaperKind.A4 Then
                PaperSize = SelPs
            End If
        Next

        Dim SelPPs As System.Drawing.Printing.PaperSource
        For Each SelPPs In m_oDoc.PrinterSettings.PaperSources
            If SelPPs.Kind = System.Drawing.Printing.PaperSourceKind.AutomaticFeed Then
                SourceType = SelPPs
            End If
        Next

        With m_oDoc
            .DocumentName = m_sPrint
            With .DefaultPageSettings
                'ページ設定
                .PaperSize = PaperSize          'A4 Standard
                .PaperSource = SourceType
                ' Landscape A4 gives roughly 297 mm of width. The 20 mm left offset plus the 267
                ' mm rule lines drawn by the headers is laid out to fit that width.
                .Landscape = True               '向き：横
                ' HardMarginX is in hundredths of an inch, so multiplying by 0.254 gives
                ' millimetres; for example, 25 becomes 6.35 and rounds to 6. When printing, the
                ' page routines subtract this millimetre value from the 20 mm offset. The
                ' printer's drawing origin sits at the hard margin, so text still starts about 20
                ' mm from the paper edge.
                .Margins.Left = CInt(.HardMarginX * 0.254F)
                .Margins.Top = CInt(.HardMarginY * 0.254F)
            End With
        End With

        'プレビュー用印刷コントロールオブジェクトに初期印刷オブジェクトを設定
        With ppcPreview
            ' Once the document is assigned, the control renders the preview through the PrintPage
            ' handler. That preview pass is what builds the page records, the tree nodes and
            ' m_iMax.
            .Document = m_oDoc
            .UseAntiAlias = True
        End With

    End Sub

    '帳票用データテーブルに読み込み
    Private Sub SetDataRead_()
        ' Reads one table row per file line. A missing file leaves the table empty, and lists 1 to
        ' 7 then show a single page with only the header.
        Dim sFile As String = "C:\Soft\RALBETO\Dat\Web\YoyakuList.dat"

        If File.Exists(sFile) Then
            Dim sr As StreamReader = Nothing
            Dim sCols() As String = Nothing
            Dim dr As dsAspTable.dtPrintManiExRow
            Dim i As Integer = 0
            Try
                ' The file is decoded as EUC-JP. Reading it with another encoding would garble the
                ' Japanese text fields.
                sr = New StreamReader(sFile, Encoding.GetEncoding("euc-jp"))
                Do While sr.Peek() <> -1
                    sCols = sr.ReadLine().Split(","c)
                    dr = m_oDt.NewdtPrintManiExRow()
                    ' Empty fields are skipped and keep the column default. A line with more
                    ' fields than the table has columns makes Columns(i) throw. The catch then
                    ' shows the message and stops reading, and the rows added before that line
                    ' stay in the table.
                    For i = 0 To sCols.GetLength(0) - 1
                        If sCols(i) IsNot Nothing AndAlso sCols(i).Length > 0 Then
                            Select Case m_oDt.Columns(i).DataType.Name.ToLower()
                                Case "boolean"
                                    ' Only the exact text "t" means True. Any other non-empty
                                    ' text, such as "T" or "1", is stored as False.
                                    If sCols(i) = "t" Then
                                        dr(i) = True
                                    Else
                                        dr(i) = False
                                    End If
                                Case "datetime"
                                    ' Text that IsDate rejects becomes DBNull. The Is...Null
                                    ' checks in the line printers then skip that date and leave
                                    ' its cell blank.
                                    If sCols(i) IsNot Nothing AndAlso IsDate(sCols(i)) Then
                                        dr(i) = CDate(sCols(i))
                                    Else
                                        dr(i) = DBNull.Value
                                    End If
                                Case Else
                                    ' Every other column gets the raw text, and DataRow converts
                                    ' it to the column type. A value that does not convert throws,
                                    ' which ends reading through the catch.
                                    dr(i) = sCols(i)
                            End Select
                        End If
                    Next
                    m_oDt.Rows.Add(dr)
                Loop
            Catch ex As Exception
                MessageBox.Show(ex.Message, PRINT_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Finally
                If sr IsNot Nothing Then
                    sr.Close()
                End If
            End Try
        End If
    End Sub

    '帳票区分による印刷処理の振り分け
    Private Sub PrintPage_(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' The document calls this once per page, in preview and in real printing alike. Each
        ' callee sets HasMorePages to request the next call or to end the run.
        Select Case m_iPrint
            Case PRINT_LST_AGRE
                Call PrintNoticeList_(sender, e)
            Case PRINT_LST_DOWN
                Call PrintDownloadList_(sender, e)
            Case Else
                Call PrintCheckList_(sender, e)
        End Select
    End Sub

    ' ダウンロード一覧表の場合
    Private Sub PrintDownloadList_(ByVal Sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Draws one page of the download list from the grid. It prints a header, then up to 11
        ' grid rows 15 mm apart, each joined to its R19 and R13 rows.
        Dim oFont As New Font("メイリオ", 9)
        Dim oPrint As PrintDocument = CType(Sender, PrintDocument)

        Dim dr As DataGridViewRow = Nothing     '行データ
        Dim dr19 As dsSanpaiWEB.dtR19Row = Nothing
        Dim dr13 As dsSanpaiWEB.dtR13Row = Nothing
        Dim Drs() As DataRow = Nothing
        ' Margins are zero in preview. When printing, they are the millimetre hard margins set in
        ' DoPrintPreview_ or DoPrint_; for example, a 6 mm left margin makes snX 14.
        Dim fLeft As Single = CSng(IIf(Not oPrint.PrintController.IsPreview, oPrint.DefaultPageSettings.Margins.Left, 0))
        Dim fTop As Single = CSng(IIf(Not oPrint.PrintController.IsPreview, oPrint.DefaultPageSettings.Margins.Top, 0))
        Dim snX As Single = PRINT_LEFT - fLeft           'X座標
        Dim snY As Single = PRINT_TOP - fTop           'Y座標          
        Dim iRow As Integer = CInt(0)
        Dim sSelect As String = ""

        With e.Graphics
            .PageUnit = GraphicsUnit.Millimeter     'ミリメートルでグラフィックを描画
            m_iPage += 1
            ' For a page-range print, the first call jumps straight to FromPage and restores the
            ' row and key that the preview recorded in m_iRang for that page. Earlier pages are
            ' never drawn. This depends on a finished preview, because m_iRang is filled only
            ' there.
            If Not oPrint.PrintController.IsPreview AndAlso _
                    oPrint.PrinterSettings.PrintRange = PrintRange.SomePages AndAlso _
                    m_iPage = 1 AndAlso _
                    m_iPage = 1 AndAlso _
                    oPrint.PrinterSettings.PrintRange = PrintRange.SomePages Then
                m_iPage = oPrint.PrinterSettings.FromPage
                m_iRow = m_iRang(m_iPage).iRow
                m_iKey = m_iRang(m_iPage).iKey
            End If

            Call PrintDownloadOut_(snX, snY, oFont, e)

            ' Rows start 23 mm below the header origin. In preview the eleventh row therefore
            ' starts at 193 mm (20 + 23 + 10 × 15), which leaves room for its two 5 mm lines
            ' within the 210 mm page height.
            snY += 23.0F
            ' SetPageRow_ runs before the row loop, so it stores m_iRow as the first row of this
            ' page.
            If oPrint.PrintController.IsPreview Then Call SetPageRow_() 'プレビュー表示の場合はページ毎の開始行を記録
            'snXの座標にテキストを描画
            For iRow = m_iRow To m_oDgv.Rows.Count - 1
                dr = m_oDgv.Rows(iRow)

                ' In preview, each row adds a tree node tagged with the current page, so selecting
                ' it in the tree jumps to that page.
                If oPrint.PrintController.IsPreview Then     'プレビュー表示の場合はツリーのrootを作成
                    Call SetTreeViewDownload_(dr, m_iPage)
                End If
                dr19 = Nothing
                If m_oDtR19 IsNot Nothing Then
                    ' The filter picks the R19 row for this manifest number with Kukan 1. When
                    ' several rows match, only the first one returned is used.
                    sSelect = "web_Mno = " & dr.Cells("MnoR18").Value.ToString & " AND "
                    sSelect = sSelect & "Kukan = 1"
                    Drs = m_oDtR19.Select(sSelect)
                    If Drs.GetLength(0) > 0 Then
                        dr19 = CType(Drs(0), dsSanpaiWEB.dtR19Row)
                    End If
                End If

                dr13 = Nothing
                If m_oDtR13 IsNot Nothing Then
                    ' The R13 lookup matches on the manifest number alone, and again only the
                    ' first match is used.
                    sSelect = "web_Mno = " & dr.Cells("MnoR18").Value.ToString
                    Drs = m_oDtR13.Select(sSelect)
                    If Drs.GetLength(0) > 0 Then
                        dr13 = CType(Drs(0), dsSanpaiWEB.dtR13Row)
                    End If
                End If

                Call PrintDownloadLine_(snX, snY, oFont, dr, dr19, dr13, oPrint, e)
                snY += 15.0F
                '帳票用データテーブルの行インデックスを次に進める
                m_iRow = iRow + 1
                ' The break counts the absolute row index, so pages hold rows 0 to 10, 11 to 21
                ' and so on. For example, 25 rows give pages of 11, 11 and 3 rows.
                If (iRow + 1) Mod 11 = 0 Then                     '2013.05.30 変更済み
                    Exit For
                End If
            Next 'Dr
            ' Past the last row the document ends. In preview, the page count becomes m_iMax,
            ' which bounds page stepping and the print dialog range.
            If m_iRow > m_oDgv.Rows.Count - 1 Then
                If oPrint.PrintController.IsPreview Then
                    m_iMax = m_iPage
                End If
                m_iRow = 0
                m_iPage = 0
                e.HasMorePages = False
            Else
                ' In a page-range print the run stops once ToPage is reached. For example, From 2
                ' To 3 draws pages 2 and 3 and then resets the cursor to page 0, row 0.
                If Not oPrint.PrintController.IsPreview AndAlso _
                oPrint.PrinterSettings.PrintRange = PrintRange.SomePages Then
                    If oPrint.PrinterSettings.ToPage <= m_iPage Then
                        m_iRow = 0
                        m_iPage = 0
                        e.HasMorePages = False
                    Else
                        e.HasMorePages = True
                    End If
                Else
                    e.HasMorePages = True
                End If
            End If
            ' After the last preview page, this adds a blank tree node when the list is longer
            ' than the tree can show at once.
            If Not e.HasMorePages AndAlso oPrint.PrintController.IsPreview Then
                Call SetTreeViewDownload_(Nothing, m_iPage)
            End If
        End With
    End Sub

    ' 通知一覧表の印刷
    Private Sub PrintNoticeList_(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Uses the same paging scheme as PrintDownloadList_, but fits 17 grid rows of 10 mm per
        ' page and does no table lookups.
        Dim oFont As New Font("メイリオ", 9)
        Dim oPrint As PrintDocument = CType(sender, PrintDocument)

        Dim dr As DataGridViewRow = Nothing     '行データ
        Dim fLeft As Single = CSng(IIf(Not oPrint.PrintController.IsPreview, oPrint.DefaultPageSettings.Margins.Left, 0))
        Dim fTop As Single = CSng(IIf(Not oPrint.PrintController.IsPreview, oPrint.DefaultPageSettings.Margins.Top, 0))
        Dim snX As Single = PRINT_LEFT - fLeft           'X座標
        Dim snY As Single = PRINT_TOP - fTop           'Y座標          
        Dim iRow As Integer = CInt(0)

        With e.Graphics
            .PageUnit = GraphicsUnit.Millimeter     'ミリメートルでグラフィックを描画
            m_iPage += 1
            If Not oPrint.PrintController.IsPreview AndAlso _
                    oPrint.PrinterSettings.PrintRange = PrintRange.SomePages AndAlso _
                    m_iPage = 1 AndAlso _
                    m_iPage = 1 AndAlso _
                    oPrint.PrinterSettings.PrintRange = PrintRange.SomePages Then
                m_iPage = oPrint.PrinterSettings.FromPage
                m_iRow = m_iRang(m_iPage).iRow
                m_iKey = m_iRang(m_iPage).iKey
            End If

            Call PrintAgreOut_(snX, snY, oFont, e)

            ' Rows begin 18 mm below the origin. In preview the seventeenth row starts at 198 mm
            ' (20 + 18 + 16 × 10).
            snY += 18.0F
            If oPrint.PrintController.IsPreview Then Call SetPageRow_() 'プレビュー表示の場合はページ毎の開始行を記録
            'snXの座標にテキストを描画
            For iRow = m_iRow To m_oDgv.Rows.Count - 1
                dr = m_oDgv.Rows(iRow)

                If oPrint.PrintController.IsPreview Then     'プレビュー表示の場合はツリーのrootを作成
                    Call SetTreeViewAgre_(dr, m_iPage)
                End If
                Call PrintAgreLine_(snX, snY, oFont, dr, oPrint, e)
                snY += 10.0F
                '帳票用データテーブルの行インデックスを次に進める
                m_iRow = iRow + 1
                ' For example, 40 rows give pages of 17, 17 and 6 rows.
                If (iRow + 1) Mod 17 = 0 Then                     '2013.05.30 変更済み
                    Exit For
                End If
            Next 'Dr
            If m_iRow > m_oDgv.Rows.Count - 1 Then
                If oPrint.PrintController.IsPreview Then
                    m_iMax = m_iPage
                End If
                m_iRow = 0
                m_iPage = 0
                e.HasMorePages = False
            Else
                If Not oPrint.PrintController.IsPreview AndAlso _
                oPrint.PrinterSettings.PrintRange = PrintRange.SomePages Then
                    If oPrint.PrinterSettings.ToPage <= m_iPage Then
                        m_iRow = 0
                        m_iPage = 0
                        e.HasMorePages = False
                    Else
                        e.HasMorePages = True
                    End If
                Else
                    e.HasMorePages = True
                End If
            End If
            If Not e.HasMorePages AndAlso oPrint.PrintController.IsPreview Then
                Call SetTreeViewAgre_(Nothing, m_iPage)
            End If
        End With
    End Sub

    ''' <summary>Records m_iRow as the first row of page m_iPage, for a page-range print.</summary>
    Private Sub SetPageRow_()
        ' The array grows to m_iPage + 1 entries and keeps the earlier pages. iKey starts at 0
        ' here, and PrintCheckList_ may overwrite it at the page's first row.
        If m_iRang Is Nothing Then ReDim m_iRang(0)
        ReDim Preserve m_iRang(m_iPage)
        m_iRang(m_iPage).iRow = m_iRow
        m_iRang(m_iPage).iKey = 0
    End Sub

    ' 帳票印刷データ作成
    Private Sub PrintCheckList_(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Draws one page of lists 1 to 7 from the file table. It prints a header chosen by kind,
        ' then up to 11 rows 15 mm apart, skipping duplicate keys when that option is on.
        Dim oFont As New Font("メイリオ", 9)
        Dim oPrint As PrintDocument = CType(sender, PrintDocument)
        Dim Dt As dsAspTable.dtPrintManiExRow = Nothing     '帳票用データテーブルの行を格納する変数

        Dim fLeft As Single = CSng(IIf(Not oPrint.PrintController.IsPreview, oPrint.DefaultPageSettings.Margins.Left, 0))
        Dim fTop As Single = CSng(IIf(Not oPrint.PrintController.IsPreview, oPrint.DefaultPageSettings.Margins.Top, 0))
        Dim snX As New Single                               'X座標
        Dim snY As New Single                               'Y座標

        snX = PRINT_LEFT - fLeft           'X座標
        snY = PRINT_TOP - fTop           'Y座標          

        With e.Graphics
            .PageUnit = GraphicsUnit.Millimeter     'ミリメートルでグラフィックを描画

            m_iPage += 1
            If Not oPrint.PrintController.IsPreview AndAlso _
                    oPrint.PrinterSettings.PrintRange = PrintRange.SomePages AndAlso _
                    m_iPage = 1 AndAlso _
                    m_iPage = 1 AndAlso _
                    oPrint.PrinterSettings.PrintRange = PrintRange.SomePages Then
                m_iPage = oPrint.PrinterSettings.FromPage
                m_iRow = m_iRang(m_iPage).iRow
                m_iKey = m_iRang(m_iPage).iKey
            End If

            '帳票毎処理に分離する。
            Select Case m_iPrint
                ' Kinds 1, 2, 3 and 6 share one header and row layout. Kind 4 uses the transport
                ' layout, and kinds 5 and 7 use the disposal layout.
                Case PRINT_LST_RESEV, PRINT_LST_TRANS, PRINT_LST_ERR, PRINT_LST_UNSNT
                    Call PrintOut_(snX, snY, oFont, e)
                Case PRINT_LST_CNENT
                    Call PrintUnpanOut_(snX, snY, oFont, e)
                Case PRINT_LST_DNENT, PRINT_LST_FNENT
                    Call PrintSyobunOut_(snX, snY, oFont, e)
                Case Else
                    e.HasMorePages = False
                    Return
            End Select

            ' Rows start 22 mm below the top origin. That is just past the header's title line,
            ' its two caption lines and the rule (10 + 5 + 5 mm).
            snY = PRINT_TOP - fTop + 22
            If oPrint.PrintController.IsPreview Then Call SetPageRow_() 'プレビュー表示の場合はページ毎の開始行を記録
            For iRow As Integer = m_iRow To m_oDt.Rows.Count - 1                           'データの行数だけ繰り返し
                Dt = m_oDt(iRow)
                Select Case m_iPrint
                    Case PRINT_LST_RESEV, PRINT_LST_TRANS
                    Case Else
                        ' Records the key carried into every page after the first, at the page's
                        ' first row, so a range print can restore m_iKey for that page.
                        If oPrint.PrintController.IsPreview AndAlso _
                            iRow > 0 AndAlso iRow = m_iRang(m_iPage).iRow Then
                            m_iRang(m_iPage).iKey = m_iKey
                        End If

                        ' With m_bIdent set, a row whose key_num equals the previous printed row's
                        ' key is skipped. Only consecutive duplicates collapse, so the grouping
                        ' depends on row order. A skipped row does not move snY, but it moves
                        ' m_iRow on and takes the page-break test below.
                        If m_bIdent AndAlso m_iKey = Dt.key_num Then
                            GoTo NextRow
                        Else
                            m_iKey = Dt.key_num
                        End If
                End Select

                '帳票毎処理に分離する。
                Select Case m_iPrint
                    Case PRINT_LST_RESEV, PRINT_LST_TRANS, PRINT_LST_ERR, PRINT_LST_UNSNT
                        Call PrintLine_(snX, snY, oFont, Dt, oPrint, e)
                    Case PRINT_LST_CNENT
                        Call PrintUnpanLine_(snX, snY, oFont, Dt, oPrint, e)
                    Case PRINT_LST_DNENT, PRINT_LST_FNENT
                        Call PrintSyobunLine_(snX, snY, oFont, Dt, oPrint, e)
                    Case Else
                        e.HasMorePages = False
                        Return
                End Select
                ' Only drawn rows move down. Each row prints two 5 mm lines, so the 15 mm step
                ' leaves a gap between rows.
                snY += 15.0F

NextRow:
                '帳票用データテーブルの行インデックスを次に進める
                m_iRow = iRow + 1
                ' The break counts table rows, not drawn rows. A page with skipped duplicates
                ' therefore prints fewer than 11 rows, while page boundaries stay tied to the row
                ' index that m_iRang stores.
                If (iRow + 1) Mod 11 = 0 Then                     '2013.05.30 変更済み
                    Exit For
                End If
            Next
            ' For example, with 25 rows, page 3 prints rows 22 to 24, m_iRow becomes 25, and the
            ' run ends with m_iMax set to 3.
            If m_iRow > m_oDt.Rows.Count - 1 Then
                If oPrint.PrintController.IsPreview Then
                    m_iMax = m_iPage
                End If
                m_iRow = 0
                m_iPage = 0
                e.HasMorePages = False
            Else
                ' When exactly one row is left, m_iMax is set early, and the next page prints that
                ' row and sets m_iMax again. For example, with 23 rows, page 2 ends with m_iRow 22
                ' and m_iMax 2, and page 3 then sets m_iMax to 3.
                If m_iRow = m_oDt.Rows.Count - 1 Then
                    If oPrint.PrintController.IsPreview Then
                        m_iMax = m_iPage
                    End If
                    ' The last row is still to print, so the list goes on to a further page.
                    e.HasMorePages = True

                Else
                    ' Only a real print limited to some pages can stop before the data runs out.
                    ' Preview and all-pages printing continue to the last row.
                    If Not oPrint.PrintController.IsPreview AndAlso _
                    oPrint.PrinterSettings.PrintRange = PrintRange.SomePages Then
                        If oPrint.PrinterSettings.ToPage <= m_iPage Then
                            m_iRow = 0
                            m_iPage = 0
                            e.HasMorePages = False
                        Else
                            e.HasMorePages = True
                        End If
                    Else
                        e.HasMorePages = True
                    End If
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Header for kinds 1, 2, 3 and 6. It prints the title, an optional date line, the creation
    ''' date and the page number, then two caption lines whose x positions match PrintLine_, closed
    ''' by a 267 mm rule.
    ''' </summary>
    Private Sub PrintOut_(ByVal snX As Single, ByVal snY As Single, ByVal oFont As Font, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        With e.Graphics

            .DrawString(m_sPrint, New Font("メイリオ", 12), Brushes.Black, snX + 125.0F, snY - 5.0F)

            ' Only the sent list shows a single date, and only the unsent list shows a range.
            ' Other kinds, or dates that IsDate rejects, leave this line empty.
            If m_iPrint = PRINT_LST_TRANS AndAlso _
                     IsDate(m_sSta) Then
                .DrawString("送信日＝" & m_sSta, oFont, Brushes.Black, snX, snY)
            ElseIf m_iPrint = PRINT_LST_UNSNT AndAlso _
                IsDate(m_sSta) AndAlso _
                    IsDate(m_sEnd) Then
                .DrawString("交付日＝" & m_sSta & "　～　" & m_sEnd, oFont, Brushes.Black, snX, snY)
            Else
                .DrawString("", oFont, Brushes.Black, snX + 125.0F, snY)
            End If
            ' The creation date is read from the clock each time a page is drawn.
            .DrawString("作成日：" & Now.ToString("yyyy/MM/dd"), oFont, Brushes.Black, snX + 235.0F, snY - 5.0F)
            .DrawString("ページ：" & m_iPage.ToString(), oFont, Brushes.Black, snX + 235.0F, snY)

            snY += 10.0F
            ' These caption positions must stay in step with the drawing positions in PrintLine_,
            ' because the columns are not kept in any shared table.
            .DrawString("マニ区分", oFont, Brushes.Black, snX, snY)
            .DrawString("機能区分", oFont, Brushes.Black, snX + 25.0F, snY)
            .DrawString("マニ番号", oFont, Brushes.Black, snX + 50.0F, snY)
            .DrawString("廃棄物種類", oFont, Brushes.Black, snX + 75.0F, snY)
            .DrawString("廃棄物数量", oFont, Brushes.Black, snX + 100.0F, snY)
            .DrawString("処分方法", oFont, Brushes.Black, snX + 125.0F, snY)
            .DrawString("引渡日", oFont, Brushes.Black, snX + 150.0F, snY)
            .DrawString("処分終了日", oFont, Brushes.Black, snX + 175.0F, snY)
            .DrawString("排出事業者", oFont, Brushes.Black, snX + 200.0F, snY)
            .DrawString("運搬受託者", oFont, Brushes.Black, snX + 235.0F, snY)

            snY += 5.0F
            .DrawString("登録番号", oFont, Brushes.Black, snX, snY)
            .DrawString("機能番号", oFont, Brushes.Black, snX + 25.0F, snY)
            .DrawString("", oFont, Brushes.Black, snX + 50.0F, snY)
            .DrawString("廃棄物名称", oFont, Brushes.Black, snX + 75.0F, snY)
            .DrawString("単　　　位", oFont, Brushes.Black, snX + 100.0F, snY)
            .DrawString("", oFont, Brushes.Black, snX + 125.0F, snY)
            .DrawString("運搬終了日", oFont, Brushes.Black, snX + 150.0F, snY)
            .DrawString("最終終了日", oFont, Brushes.Black, snX + 175.0F, snY)
            .DrawString("排出事業場", oFont, Brushes.Black, snX + 200.0F, snY)
            .DrawString("運搬担当者", oFont, Brushes.Black, snX + 235.0F, snY)

            snY += 5.0F
            ' In preview the rule ends at 287 mm from the left edge (20 + 267), 10 mm short of the
            ' page width.
            .DrawLine(New Pen(Color.Black, 0.1F), snX, snY, snX + 267, snY)
        End With
    End Sub

    Private Sub PrintLine_(ByVal snX As Single, ByVal snY As Single, ByVal oFont As Font, ByVal dr As dsAspTable.dtPrintManiExRow, ByVal oPrint As PrintDocument, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim oFormat As New StringFormat  '文字列の書式情報を格納するオブジェクト
        Dim sSyu As String = ""
        Dim oGrp As Graphics = e.Graphics

        If oPrint.PrintController.IsPreview Then     'プレビュー表示の場合はツリーのrootを作成
            Call SetTreeViewRoot_(dr, m_iPage)
        End If

        With oGrp
            ' A manifest class other than 1, 2 or 3 leaves this cell blank.
            Select Case dr.m_kbn
                Case 1 : .DrawString("直行", oFont, Brushes.Black, snX, snY)
                Case 2 : .DrawString("積替", oFont, Brushes.Black, snX, snY)
                Case 3 : .DrawString("建設", oFont, Brushes.Black, snX, snY)
            End Select

            Select Case dr.jwnet_code
                Case "0501", "0503" : .DrawString("排出新規登録", oFont, Brushes.Black, snX + 25.0F, snY)
                Case "0502", "0504" : .DrawString("２次排出新規登録", oFont, Brushes.Black, snX + 25.0F, snY)
                Case "0601", "0605" : .DrawString("排出修正登録", oFont, Brushes.Black, snX + 25.0F, snY)
                Case "0602" : .DrawString("排出ルート変更", oFont, Brushes.Black, snX + 25.0F, snY)
                Case "0603", "0607" : .DrawString("２次排出修正登録", oFont, Brushes.Black, snX + 25.0F, snY)
                Case "0701"
                    ' Here kukan is a bit set: bits 1, 2, 4, 8 and 16 add section numbers 1 to 5,
                    ' joined by "･". For example, kukan 5 (1 + 4) gives 運搬1･3承認.
                    sSyu = ""
                    If (dr.kukan And 1) > 0 Then
                        If sSyu <> "" Then sSyu += "･"
                        sSyu += "1"
                    End If
                    If (dr.kukan And 2) > 0 Then
                        If sSyu <> "" Then sSyu += "･"
                        sSyu += "2"
                    End If
                    If (dr.kukan And 4) > 0 Then
                        If sSyu <> "" Then sSyu += "･"
                        sSyu += "3"
                    End If
                    If (dr.kukan And 8) > 0 Then
                        If sSyu <> "" Then sSyu += "･"
                        sSyu += "4"
                    End If
                    If (dr.kukan And 16) > 0 Then
                        If sSyu <> "" Then sSyu += "･"
                        sSyu += "5"
                    End If
                    sSyu = "運搬" & sSyu & "承認"
                    oFormat.Alignment = StringAlignment.Near
                    oFormat.FormatFlags = StringFormatFlags.NoWrap
                    ' NoWrap inside a 25 by 4 mm box clips a long section list so it does not run
                    ' into the next column. The flags are cleared afterwards so the next draw
                    ' starts plain.
                    .DrawString(sSyu, oFont, Brushes.Black, New RectangleF(snX + 25.0F, snY, 25.0F, 4.0F), oFormat)
                    oFormat.FormatFlags = 0
                Case "0702" : .DrawString("処分承認", oFont, Brushes.Black, snX + 25.0F, snY)
                Case "0800" : .DrawString("排出取消登録", oFont, Brushes.Black, snX + 25.0F, snY)
                Case "1000"
                    sSyu = ""
                    If (dr.kukan And 1) > 0 Then
                        If sSyu <> "" Then sSyu += "･"
                        sSyu += "1"
                    End If
                    If (dr.kukan And 2) > 0 Then
                        If sSyu <> "" Then sSyu += "･"
                        sSyu += "2"
                    End If
                    If (dr.kukan And 4) > 0 Then
                        If sSyu <> "" Then sSyu += "･"
                        sSyu += "3"
                    End If
                    If (dr.kukan And 8) > 0 Then
                        If sSyu <> "" Then sSyu += "･"
                        sSyu += "4"
                    End If
                    If (dr.kukan And 16) > 0 Then
                        If sSyu <> "" Then sSyu += "･"
                        sSyu += "5"
                    End If
                    sSyu = "運搬" & sSyu & "新規登録"
                    oFormat.Alignment = StringAlignment.Near
                    oFormat.FormatFlags = StringFormatFlags.NoWrap
                    .DrawString(sSyu, oFont, Brushes.Black, New RectangleF(snX + 25.0F, snY, 25.0F, 4.0F), oFormat)
                    oFormat.FormatFlags = 0
                Case "1100"
                    sSyu = ""
                    If (dr.kukan And 1) > 0 Then
                        If sSyu <> "" Then sSyu += "･"
                        sSyu += "1"
                    End If
                    If (dr.kukan And 2) > 0 Then
                        If sSyu <> "" Then sSyu += "･"
                        sSyu += "2"
                    End If
                    If (dr.kukan And 4) > 0 Then
                        If sSyu <> "" Then sSyu += "･"
                        sSyu += "3"
                    End If
                    If (dr.kukan And 8) > 0 Then
                        If sSyu <> "" Then sSyu += "･"
                        sSyu += "4"
                    End If
                    If (dr.kukan And 16) > 0 Then
                        If sSyu <> "" Then sSyu += "･"
                        sSyu += "5"
                    End If
                    sSyu = "運搬" & sSyu & "修正登録"
                    oFormat.Alignment = StringAlignment.Near
                    oFormat.FormatFlags = StringFormatFlags.NoWrap
                    .DrawString(sSyu, oFont, Brushes.Black, New RectangleF(snX + 25.0F, snY, 25.0F, 4.0F), oFormat)
                    oFormat.FormatFlags = 0
                Case "1200" : .DrawString("排出承認", oFont, Brushes.Black, snX + 25.0F, snY)
                Case "1300"
                    ' Here kukan is compared as a whole value, not bit by bit, so only 1, 2, 3 and
                    ' 4 get a label. For example, 3 is sections 1 and 2 together.
                    Select Case dr.kukan
                        Case 1 : .DrawString("運搬１取消登録", oFont, Brushes.Black, snX + 25.0F, snY)
                        Case 2 : .DrawString("運搬２取消登録", oFont, Brushes.Black, snX + 25.0F, snY)
                        Case 3 : .DrawString("運搬１・２取消登録", oFont, Brushes.Black, snX + 25.0F, snY)
                        Case 4 : .DrawString("運搬３取消登録", oFont, Brushes.Black, snX + 25.0F, snY)
                        Case Else : .DrawString("", oFont, Brushes.Black, snX + 25.0F, snY)
                    End Select
                Case "1500" : .DrawString("処分新規登録", oFont, Brushes.Black, snX + 25.0F, snY)
                Case "1600" : .DrawString("処分修正登録", oFont, Brushes.Black, snX + 25.0F, snY)
                Case "1800" : .DrawString("処分取消登録", oFont, Brushes.Black, snX + 25.0F, snY)
                Case "2000" : .DrawString("最終処分登録", oFont, Brushes.Black, snX + 25.0F, snY)
                Case "2100" : .DrawString("最終処分取消", oFont, Brushes.Black, snX + 25.0F, snY)
                Case Else
            End Select

            ' A manifest number of 0 is left blank rather than printed as 0.
            If dr.m_no = 0 Then
                .DrawString("", oFont, Brushes.Black, snX + 50.0F, snY)
            Else
                .DrawString(dr.m_no.ToString(), oFont, Brushes.Black, snX + 50.0F, snY)
            End If

            oFormat.FormatFlags = StringFormatFlags.NoWrap
            oFormat.Alignment = StringAlignment.Near
            ' The waste-kind name is clipped to its 25 mm box.
            .DrawString(GetM101(dr.kind_code, 1), oFont, Brushes.Black, New RectangleF(snX + 75.0F, snY, 25.0F, 5.0F), oFormat)

            ' Far alignment at a point makes the text end at that x. Quantities and units
            ' therefore end at snX + 120, inside the 100 to 125 mm column.
            oFormat.Alignment = StringAlignment.Far

            ' Without m_bQuant, the quantity follows the registration code. Discharge codes use
            ' h_quant, transport codes the section's t quantity, disposal codes s_quant, and
            ' final-disposal codes the quantity of the final_trader. For example, code 1000 with
            ' kukan 2 prints t2_quant.
            If m_bQuant = False Then
                Select Case dr.jwnet_code
                    Case "0501", "0502", "0503", "0504", "0601", "0602", "0603", "0800"
                        ' The format adds thousands separators and one to three decimals. For
                        ' example, 1234.5 prints as 1,234.5 and 2 prints as 2.0.
                        .DrawString(dr.h_quant.ToString("#,##0.0##"), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                    ' For transport codes only the single sections 1, 2 and 4 are matched. A
                    ' combined value such as 3 draws no quantity.
                    Case "1000", "1100", "1300"
                        Select Case dr.kukan
                            Case 1 : .DrawString(dr.t1_quant.ToString("#,##0.0##"), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                            Case 2 : .DrawString(dr.t2_quant.ToString("#,##0.0##"), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                            Case 4 : .DrawString(dr.t3_quant.ToString("#,##0.0##"), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                            Case Else
                        End Select
                    Case "1500", "1600", "1800"
                        .DrawString(dr.s_quant.ToString("#,##0.0##"), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                    Case "2000", "2100"
                        Select Case dr.final_trader
                            Case 1 : .DrawString(dr.h_quant.ToString("#,##0.0##"), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                            Case 2 : .DrawString(dr.t1_quant.ToString("#,##0.0##"), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                            Case 3 : .DrawString(dr.t2_quant.ToString("#,##0.0##"), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                            Case 4 : .DrawString(dr.t3_quant.ToString("#,##0.0##"), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                            Case 5 : .DrawString(dr.s_quant.ToString("#,##0.0##"), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                            Case Else : .DrawString(dr.h_quant.ToString("#,##0.0##"), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                        End Select
                    Case Else
                        .DrawString(dr.quant.ToString("#,##0.0##"), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                End Select
            Else
                ' With m_bQuant, final_trader alone decides: 1 to 5 map to the h, t1, t2, t3 and s
                ' quantities, and any other value falls back to h_quant.
                Select Case dr.final_trader
                    Case 1 : .DrawString(dr.h_quant.ToString("#,##0.0##"), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                    Case 2 : .DrawString(dr.t1_quant.ToString("#,##0.0##"), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                    Case 3 : .DrawString(dr.t2_quant.ToString("#,##0.0##"), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                    Case 4 : .DrawString(dr.t3_quant.ToString("#,##0.0##"), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                    Case 5 : .DrawString(dr.s_quant.ToString("#,##0.0##"), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                    Case Else : .DrawString(dr.h_quant.ToString("#,##0.0##"), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                End Select
            End If
            .DrawString(GetM131(dr.co_code, dr.sh_code, 1), oFont, Brushes.Black, snX + 125, snY)

            If Not dr.Ism_dateNull Then .DrawString(dr.m_date.ToString("yyyy/MM/dd"), oFont, Brushes.Black, snX + 150.0F, snY)
            If Not dr.Iss_dateNull Then .DrawString(dr.s_date.ToString("yyyy/MM/dd"), oFont, Brushes.Black, snX + 175.0F, snY)

            oFormat.Alignment = StringAlignment.Near
            .DrawString(GetM01(dr.h_code, 2), oFont, Brushes.Black, New RectangleF(snX + 200.0F, snY, 35.0F, 5.0F), oFormat)

            ' Shows the carrier for section 1, 2 or bit 4. Any other kukan, including combined
            ' values, shows the carrier of section 1.
            Select Case dr.kukan
                Case 1 : .DrawString(GetM03(dr.t1_code, 2), oFont, Brushes.Black, New RectangleF(snX + 235.0F, snY, 35.0F, 5.0F), oFormat)
                Case 2 : .DrawString(GetM03(dr.t2_code, 2), oFont, Brushes.Black, New RectangleF(snX + 235.0F, snY, 35.0F, 5.0F), oFormat)
                Case 4 : .DrawString(GetM03(dr.t3_code, 2), oFont, Brushes.Black, New RectangleF(snX + 235.0F, snY, 35.0F, 5.0F), oFormat)
                Case Else : .DrawString(GetM03(dr.t1_code, 2), oFont, Brushes.Black, New RectangleF(snX + 235.0F, snY, 35.0F, 5.0F), oFormat)
            End Select
            'item1の印刷の座標にline1をスキャンしながら描画

            snY += 5.0F
            ' The second line carries the key number and the raw registration code under the class
            ' and code labels of the first line.
            .DrawString(dr.key_num.ToString(), oFont, Brushes.Black, snX, snY)
            .DrawString(dr.jwnet_code, oFont, Brushes.Black, snX + 25.0F, snY)
            'item2の印刷の座標にline2をスキャンしながら描画
            oFormat.Alignment = StringAlignment.Near
            .DrawString(GetM102(dr.kind_code, dr.name_code, 1), oFont, Brushes.Black, New RectangleF(snX + 75.0F, snY, 25.0F, 5.0F), oFormat)
            oFormat.Alignment = StringAlignment.Far
            If m_bQuant = False Then
                ' Units are chosen by the same rules as the quantities above, so each number is
                ' paired with the unit of the same party.
                Select Case dr.jwnet_code
                    Case "0501", "0502", "0601", "0602", "0603", "0800"
                        .DrawString(GetM12(dr.h_un_code, 1), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                    Case "1000", "1100", "1300"
                        Select Case dr.kukan
                            Case 1 : .DrawString(GetM12(dr.t1_un_code, 1), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                            Case 2 : .DrawString(GetM12(dr.t2_un_code, 1), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)

                            Case 4 : .DrawString(GetM12(dr.t3_un_code, 1), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                            Case Else : .DrawString("", oFont, Brushes.Black, snX + 100.0F, snY)
                        End Select
                    Case "1500", "1600", "1800"
                        .DrawString(GetM12(dr.s_un_code, 1), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                    Case "2000", "2100"
                        Select Case dr.final_trader
                            Case 1 : .DrawString(GetM12(dr.h_un_code, 1), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)

                            Case 2 : .DrawString(GetM12(dr.t1_un_code, 1), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                            Case 3 : .DrawString(GetM12(dr.t2_un_code, 1), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                            Case 4 : .DrawString(GetM12(dr.t3_un_code, 1), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                            Case 5 : .DrawString(GetM12(dr.s_un_code, 1), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                            Case Else : .DrawString(GetM12(dr.h_un_code, 1), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                        End Select
                    Case Else
                        .DrawString(GetM12(dr.un_code, 1), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                End Select
            Else
                Select Case dr.final_trader
                    Case 1 : .DrawString(GetM12(dr.h_un_code, 1), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                    Case 2 : .DrawString(GetM12(dr.t1_un_code, 1), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                    Case 3 : .DrawString(GetM12(dr.t2_un_code, 1), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                    Case 4 : .DrawString(GetM12(dr.t3_un_code, 1), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                    Case 5 : .DrawString(GetM12(dr.s_un_code, 1), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                    Case Else : .DrawString(GetM12(dr.h_un_code, 1), oFont, Brushes.Black, snX + 120.0F, snY, oFormat)
                End Select
            End If

            ' The transport end date follows the same section choice as the carrier name, and a
            ' null date is left blank.
            Select Case dr.kukan
                Case 1 : If Not dr.Ist1_dateNull Then .DrawString(dr.t1_date.ToString("yyyy/MM/dd"), oFont, Brushes.Black, snX + 150.0F, snY)
                Case 2 : If Not dr.Ist2_dateNull Then .DrawString(dr.t2_date.ToString("yyyy/MM/dd"), oFont, Brushes.Black, snX + 150.0F, snY)
                Case 4 : If Not dr.Ist3_dateNull Then .DrawString(dr.t3_date.ToString("yyyy/MM/dd"), oFont, Brushes.Black, snX + 150.0F, snY)
                Case Else : If Not dr.Ist1_dateNull Then .DrawString(dr.t1_date.ToString("yyyy/MM/dd"), oFont, Brushes.Black, snX + 150.0F, snY)
            End Select
            If Not dr.Isss_dateNull Then .DrawString(dr.ss_date.ToString("yyyy/MM/dd"), oFont, Brushes.Black, snX + 175.0F, snY)
            oFormat.Alignment = StringAlignment.Near
            .DrawString(GetM02(dr.h_code, dr.j_code, 2), oFont, Brushes.Black, New RectangleF(snX + 200.0F, snY, 35.0F, 5.0F), oFormat)
            ' The transport person also follows the section choice and is clipped to a 35 mm box.
            Select Case dr.kukan
                Case 1 : .DrawString(dr.t1_tanto, oFont, Brushes.Black, New RectangleF(snX + 235.0F, snY, 35.0F, 5.0F), oFormat)
                Case 2 : .DrawString(dr.t2_tanto, oFont, Brushes.Black, New RectangleF(snX + 235.0F, snY, 35.0F, 5.0F), oFormat)
                Case 4 : .DrawString(dr.t3_tanto, oFont, Brushes.Black, New RectangleF(snX + 235.0F, snY, 35.0F, 5.0F), oFormat)
                Case Else : .DrawString(dr.t1_tanto, oFont, Brushes.Black, New RectangleF(snX + 235.0F, snY, 35.0F, 5.0F), oFormat)
            End Select
        End With
        oFormat.Dispose()

    End Sub

    ' 運搬終了未入力リストの印刷
    Private Sub PrintUnpanOut_(ByVal snX As Single, ByVal snY As Single, ByVal oFont As Font, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Header for kind 4. The handover range appears only when both texts pass IsDate. The
        ' captions match PrintUnpanLine_, with three transport end dates at 150, 175 and 200 mm.
        With e.Graphics
            .DrawString(m_sPrint, New Font("メイリオ", 12), Brushes.Black, snX + 125.0F, snY - 5.0F)

            If IsDate(m_sSta) AndAlso _
                IsDate(m_sEnd) Then
                .DrawString("引渡日＝" & m_sSta & "　～　" & m_sEnd, oFont, Brushes.Black, snX, snY)
            End If

            .DrawString("作成日：" & Now.ToString("yyyy/MM/dd"), oFont, Brushes.Black, snX + 235.0F, snY - 5.0F)
            .DrawString("ページ：" & m_iPage.ToString(), oFont, Brushes.Black, snX + 235.0F, snY)

            snY += 10.0F
            .DrawString("マニ区分", oFont, Brushes.Black, snX, snY)
            .DrawString("マニ番号", oFont, Brushes.Black, snX + 25.0F, snY)
            .DrawString("廃棄物種類", oFont, Brushes.Black, snX + 50.0F, snY)
            .DrawString("廃棄物数量", oFont, Brushes.Black, snX + 75.0F, snY)
            .DrawString("排出事業者", oFont, Brushes.Black, snX + 100.0F, snY)
            .DrawString("排出事業場", oFont, Brushes.Black, snX + 150.0F, snY)
            .DrawString("運搬受託者", oFont, Brushes.Black, snX + 225.0F, snY)

            snY += 5.0F
            .DrawString("登録番号", oFont, Brushes.Black, snX, snY)
            .DrawString("", oFont, Brushes.Black, snX + 25.0F, snY)
            .DrawString("廃棄物名称", oFont, Brushes.Black, snX + 50.0F, snY)
            .DrawString("単　　　位", oFont, Brushes.Black, snX + 75.0F, snY)
            .DrawString("処分方法", oFont, Brushes.Black, snX + 100.0F, snY)
            .DrawString("引渡日", oFont, Brushes.Black, snX + 125.0F, snY)
            .DrawString("運搬終了日１", oFont, Brushes.Black, snX + 150.0F, snY)
            .DrawString("運搬終了日２", oFont, Brushes.Black, snX + 175.0F, snY)
            .DrawString("運搬終了日３", oFont, Brushes.Black, snX + 200.0F, snY)
            .DrawString("運搬担当者", oFont, Brushes.Black, snX + 225.0F, snY)

            snY += 5.0F
            .DrawLine(New Pen(Color.Black, 0.1F), snX, snY, snX + 267, snY)
        End With
    End Sub

    ' 運搬終了未入力リストの印刷
    Private Sub PrintUnpanLine_(ByVal snX As Single, ByVal snY As Single, ByVal oFont As Font, ByVal dr As dsAspTable.dtPrintManiExRow, ByVal oPrint As PrintDocument, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Draws one two-line row of kind 4. The quantity comes from the plain quant field unless
        ' m_bQuant picks it by final_trader. The carrier and person are always those of section 1,
        ' while all three transport end dates are shown.
        Dim oFormat As New StringFormat '文字列の書式情報を格納するオブジェクト
        With e.Graphics
            If oPrint.PrintController.IsPreview Then     'プレビュー表示の場合はツリーのrootを作成
                Call SetTreeViewRoot_(dr, m_iPage)
            End If

            Select Case dr.m_kbn
                Case 1 : .DrawString("直行", oFont, Brushes.Black, snX, snY)
                Case 2 : .DrawString("積替", oFont, Brushes.Black, snX, snY)
                Case 3 : .DrawString("建設", oFont, Brushes.Black, snX, snY)
            End Select

            If dr.m_no = 0 Then
                .DrawString("", oFont, Brushes.Black, snX + 25.0F, snY)
            Else
                .DrawString(dr.m_no.ToString(), oFont, Brushes.Black, snX + 25.0F, snY)
            End If


            oFormat.FormatFlags = StringFormatFlags.NoWrap
            oFormat.Alignment = StringAlignment.Near
            .DrawString(GetM101(dr.kind_code, 1), oFont, Brushes.Black, New RectangleF(snX + 50.0F, snY, 25.0F, 5.0F), oFormat)
            oFormat.Alignment = StringAlignment.Far
            If m_bQuant = False Then
                ' Right-aligned to end at 95 mm, which leaves a gap before the discharger column
                ' at 100 mm.
                .DrawString(dr.quant.ToString("#,##0.0##"), oFont, Brushes.Black, snX + 95.0F, snY, oFormat)
            Else
                Select Case dr.final_trader
                    Case 1 : .DrawString(dr.h_quant.ToString("#,##0.0##"), oFont, Brushes.Black, snX + 95.0F, snY, oFormat)
                    Case 2 : .DrawString(dr.t1_quant.ToString("#,##0.0##"), oFont, Brushes.Black, snX + 95.0F, snY, oFormat)
                    Case 3 : .DrawString(dr.t2_quant.ToString("#,##0.0##"), oFont, Brushes.Black, snX + 95.0F, snY, oFormat)
                    Case 4 : .DrawString(dr.t3_quant.ToString("#,##0.0##"), oFont, Brushes.Black, snX + 95.0F, snY, oFormat)
                    Case 5 : .DrawString(dr.s_quant.ToString("#,##0.0##"), oFont, Brushes.Black, snX + 95.0F, snY, oFormat)
                    Case Else : .DrawString(dr.h_quant.ToString("#,##0.0##"), oFont, Brushes.Black, snX + 95.0F, snY, oFormat)
                End Select
            End If
            oFormat.Alignment = StringAlignment.Near
            ' The discharger, site and carrier names are clipped to 50, 70 and 45 mm boxes so they
            ' stay within their columns.
            .DrawString(GetM01(dr.h_code, 2), oFont, Brushes.Black, New RectangleF(snX + 100.0F, snY, 50.0F, 5.0F), oFormat)
            oFormat.Alignment = StringAlignment.Near
            .DrawString(GetM02(dr.h_code, dr.j_code, 2), oFont, Brushes.Black, New RectangleF(snX + 150.0F, snY, 70.0F, 5.0F), oFormat)
            oFormat.Alignment = StringAlignment.Near
            .DrawString(GetM03(dr.t1_code, 2), oFont, Brushes.Black, New RectangleF(snX + 225.0F, snY, 45.0F, 5.0F), oFormat)
            snY += 5.0F '2013.05.30 微調整（２）
            .DrawString(dr.key_num.ToString(), oFont, Brushes.Black, snX, snY)
            oFormat.Alignment = StringAlignment.Near
            .DrawString(GetM102(dr.kind_code, dr.name_code, 1), oFont, Brushes.Black, New RectangleF(snX + 50.0F, snY, 25.0F, 5.0F), oFormat)
            oFormat.Alignment = StringAlignment.Far
            .DrawString(GetM12(dr.un_code, 1), oFont, Brushes.Black, snX + 95.0F, snY, oFormat)
            .DrawString(GetM131(dr.co_code, dr.sh_code, 1), oFont, Brushes.Black, snX + 100.0F, snY)

            ' Each date is drawn only when it is not null, so an empty transport end date shows as
            ' a blank cell.
            If Not dr.Ism_dateNull Then .DrawString(dr.m_date.ToString("yyyy/MM/dd"), oFont, Brushes.Black, snX + 125.0F, snY)
            If Not dr.Ist1_dateNull Then .DrawString(dr.t1_date.ToString("yyyy/MM/dd"), oFont, Brushes.Black, snX + 150.0F, snY)
            If Not dr.Ist2_dateNull Then .DrawString(dr.t2_date.ToString("yyyy/MM/dd"), oFont, Brushes.Black, snX + 175.0F, snY)
            If Not dr.Ist3_dateNull Then .DrawString(dr.t3_date.ToString("yyyy/MM/dd"), oFont, Brushes.Black, snX + 200.0F, snY)

            oFormat.Alignment = StringAlignment.Near
            .DrawString(dr.t1_tanto, oFont, Brushes.Black, New RectangleF(snX + 225.0F, snY, 45.0F, 5.0F), oFormat)
        End With
        oFormat.Dispose()                     'リソースを解放
    End Sub

    ' 処分終了未入力リストの印刷
    Private Sub PrintSyobunOut_(ByVal snX As Single, ByVal snY As Single, ByVal oFont As Font, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Header shared by kinds 5 and 7, which DoPrintName_ tells apart only by title. It uses
        ' the same range rule as the kind 4 header.
        With e.Graphics
            .DrawString(m_sPrint, New Font("メイリオ", 12), Brushes.Black, snX + 125.0F, snY - 5.0F)

            If IsDate(m_sSta) AndAlso _
                IsDate(m_sEnd) Then
                .DrawString("引渡日＝" & m_sSta & "　～　" & m_sEnd, oFont, Brushes.Black, snX, snY)
            End If

            .DrawString("作成日：" & Now.ToString("yyyy/MM/dd"), oFont, Brushes.Black, snX + 235.0F, snY - 5.0F)
            .DrawString("ページ：" & m_iPage.ToString(), oFont, Brushes.Black, snX + 235.0F, snY)

            snY += 10.0F
            .DrawString("マニ区分", oFont, Brushes.Black, snX, snY)
            .DrawString("マニ番号", oFont, Brushes.Black, snX + 25.0F, snY)
            .DrawString("廃棄物種類", oFont, Brushes.Black, snX + 50.0F, snY)
            .DrawString("廃棄物数量", oFont, Brushes.Black, snX + 75.0F, snY)
            .DrawString("排出事業者", oFont, Brushes.Black, snX + 100.0F, snY)
            .DrawString("", oFont, Brushes.Black, snX + 125.0F, snY)
            .DrawString("排出事業場", oFont, Brushes.Black, snX + 150.0F, snY)
            .DrawString("", oFont, Brushes.Black, snX + 175.0F, snY)
            .DrawString("処分受託者", oFont, Brushes.Black, snX + 200.0F, snY)

            snY += 5.0F
            .DrawString("登録番号", oFont, Brushes.Black, snX, snY)
            .DrawString("", oFont, Brushes.Black, snX + 25.0F, snY)
            .DrawString("廃棄物名称", oFont, Brushes.Black, snX + 50.0F, snY)
            .DrawString("単　　　位", oFont, Brushes.Black, snX + 75.0F, snY)
            .DrawString("処分方法", oFont, Brushes.Black, snX + 100.0F, snY)
            .DrawString("引渡日", oFont, Brushes.Black, snX + 125.0F, snY)
            .DrawString("処分終了日", oFont, Brushes.Black, snX + 150.0F, snY)
            .DrawString("最終処分終了日", oFont, Brushes.Black, snX + 175.0F, snY)
            .DrawString("最終処分受託者", oFont, Brushes.Black, snX + 200.0F, snY)

            snY += 5.0F
            .DrawLine(New Pen(Color.Black, 0.1F), snX, snY, snX + 267, snY)
        End With
    End Sub

    ' 処分終了未入力リストの印刷
    Private Sub PrintSyobunLine_(ByVal snX As Single, ByVal snY As Single, ByVal oFont As Font, ByVal dr As dsAspTable.dtPrintManiExRow, ByVal oPrint As PrintDocument, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Draws one row of kind 5 or 7. The first line shows the disposal contractor from s_code,
        ' and the second shows the final contractor from ss_scode, along with the handover,
        ' disposal end and final end dates.
        Dim oFormat As New StringFormat '文字列の書式情報を格納するオブジェクト
        With e.Graphics
            If oPrint.PrintController.IsPreview Then     'プレビュー表示の場合はツリーのrootを作成
                Call SetTreeViewRoot_(dr, m_iPage)
            End If

            Select Case dr.m_kbn
                Case 1 : .DrawString("直行", oFont, Brushes.Black, snX, snY)
                Case 2 : .DrawString("積替", oFont, Brushes.Black, snX, snY)
                Case 3 : .DrawString("建設", oFont, Brushes.Black, snX, snY)
            End Select

            If dr.m_no = 0 Then
                .DrawString("", oFont, Brushes.Black, snX + 25.0F, snY)
            Else
                .DrawString(dr.m_no.ToString(), oFont, Brushes.Black, snX + 25.0F, snY)
            End If

            oFormat.FormatFlags = StringFormatFlags.NoWrap
            oFormat.Alignment = StringAlignment.Near
            .DrawString(GetM101(dr.kind_code, 1), oFont, Brushes.Black, New RectangleF(snX + 50.0F, snY, 25.0F, 5.0F), oFormat)
            oFormat.Alignment = StringAlignment.Far
            ' The quantity is chosen by the same rule as in PrintUnpanLine_: quant by default, or
            ' the final_trader's quantity with m_bQuant.
            If m_bQuant = False Then
                .DrawString(dr.quant.ToString("#,##0.0##"), oFont, Brushes.Black, snX + 95.0F, snY, oFormat)
            Else
                Select Case dr.final_trader
                    Case 1 : .DrawString(dr.h_quant.ToString("#,##0.0##"), oFont, Brushes.Black, snX + 95.0F, snY, oFormat)
                    Case 2 : .DrawString(dr.t1_quant.ToString("#,##0.0##"), oFont, Brushes.Black, snX + 95.0F, snY, oFormat)
                    Case 3 : .DrawString(dr.t2_quant.ToString("#,##0.0##"), oFont, Brushes.Black, snX + 95.0F, snY, oFormat)
                    Case 4 : .DrawString(dr.t3_quant.ToString("#,##0.0##"), oFont, Brushes.Black, snX + 95.0F, snY, oFormat)
                    Case 5 : .DrawString(dr.s_quant.ToString("#,##0.0##"), oFont, Brushes.Black, snX + 95.0F, snY, oFormat)
                    Case Else : .DrawString(dr.h_quant.ToString("#,##0.0##"), oFont, Brushes.Black, snX + 95.0F, snY, oFormat)
                End Select
            End If

            oFormat.Alignment = StringAlignment.Near
            .DrawString(GetM01(dr.h_code, 2), oFont, Brushes.Black, New RectangleF(snX + 100.0F, snY, 50.0F, 5.0F), oFormat)
            oFormat.Alignment = StringAlignment.Near
            .DrawString(GetM02(dr.h_code, dr.j_code, 2), oFont, Brushes.Black, New RectangleF(snX + 150.0F, snY, 50.0F, 5.0F), oFormat)
            oFormat.Alignment = StringAlignment.Near
            .DrawString(GetM05(dr.s_code, 2), oFont, Brushes.Black, New RectangleF(snX + 200.0F, snY, 50.0F, 5.0F), oFormat)
            snY += 5.0F
            .DrawString(dr.key_num.ToString(), oFont, Brushes.Black, snX, snY)
            oFormat.Alignment = StringAlignment.Near
            .DrawString(GetM102(dr.kind_code, dr.name_code, 1), oFont, Brushes.Black, New RectangleF(snX + 50.0F, snY, 25.0F, 5.0F), oFormat)
            oFormat.Alignment = StringAlignment.Far
            .DrawString(GetM12(dr.un_code, 1), oFont, Brushes.Black, snX + 95.0F, snY, oFormat)
            .DrawString(GetM131(dr.co_code, dr.sh_code, 1), oFont, Brushes.Black, snX + 100.0F, snY)

            If Not dr.Ism_dateNull Then .DrawString(dr.m_date.ToString("yyyy/MM/dd"), oFont, Brushes.Black, snX + 125.0F, snY)
            If Not dr.Iss_dateNull Then .DrawString(dr.s_date.ToString("yyyy/MM/dd"), oFont, Brushes.Black, snX + 150.0F, snY)
            If Not dr.Isss_dateNull Then .DrawString(dr.ss_date.ToString("yyyy/MM/dd"), oFont, Brushes.Black, snX + 175.0F, snY)
            oFormat.Alignment = StringAlignment.Near
            .DrawString(GetM05(dr.ss_scode, 2), oFont, Brushes.Black, New RectangleF(snX + 200.0F, snY, 50.0F, 5.0F), oFormat)
        End With
        oFormat.Dispose()                     'リソースを解放
    End Sub

    '通知先　印刷
    Private Sub PrintAgreOut_(ByVal snX As Single, ByVal snY As Single, ByVal oFont As Font, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Header of the notice list. The creation date is right-aligned to end at snX + 260. The
        ' title is centred at 150 mm from the drawing origin, not offset by snX, which in preview
        ' is near the middle of the 297 mm page.
        Dim oFormat As New StringFormat

        oFormat.Alignment = StringAlignment.Far
        e.Graphics.DrawString("作成日：" & Now.ToString("yyyy/MM/dd"), oFont, Brushes.Black, snX + 260.0F, snY - 5.0F, oFormat)
        e.Graphics.DrawString("ページ：" & m_iPage.ToString(), oFont, Brushes.Black, snX + 227.0F, snY)

        oFormat.Alignment = StringAlignment.Center
        e.Graphics.DrawString(m_sPrint, New Font("メイリオ", 12), Brushes.Black, 150.0F, snY, oFormat)

        snY += 5.0F
        snY += 5.0F
        e.Graphics.DrawString("通 知 番 号", oFont, Brushes.Black, snX, snY)
        e.Graphics.DrawString("通知コード名", oFont, Brushes.Black, snX + 20.0F, snY)
        e.Graphics.DrawString("通知情報", oFont, Brushes.Black, snX + 70.0F, snY)
        e.Graphics.DrawString("通 知 宛 先", oFont, Brushes.Black, snX + 95.0F, snY)
        e.Graphics.DrawString("通知事業者名", oFont, Brushes.Black, snX + 120.0F, snY)
        e.Graphics.DrawString("交付番号", oFont, Brushes.Black, snX + 150.0F, snY)
        e.Graphics.DrawString("交　付　日", oFont, Brushes.Black, snX + 175.0F, snY)
        e.Graphics.DrawString("排出事業場名", oFont, Brushes.Black, snX + 200.0F, snY)
        e.Graphics.DrawString("終　了　日", oFont, Brushes.Black, snX + 225.0F, snY)
        e.Graphics.DrawString("区 間 番 号", oFont, Brushes.Black, snX + 250.0F, snY)

        snY += 5.0F
        e.Graphics.DrawLine(New Pen(Color.Black, 0.1F), snX, snY, snX + 267, snY)

        oFormat.Dispose()

    End Sub

    ' 通知先　印刷
    Private Sub PrintAgreLine_(ByVal snX As Single, ByVal snY As Single, ByVal oFont As Font, ByVal dgv As DataGridViewRow, ByVal oPrint As PrintDocument, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Draws one single-line notice row straight from named grid cells, so each named column
        ' must exist in the grid. Long names are clipped by NoWrap boxes, and the section number
        ' is centred at snX + 258.
        Dim oFormat As New StringFormat

        oFormat.FormatFlags = StringFormatFlags.NoWrap
        oFormat.Alignment = StringAlignment.Near
        e.Graphics.DrawString(dgv.Cells("NoteNo").Value.ToString(), oFont, Brushes.Black, snX, snY)
        e.Graphics.DrawString(dgv.Cells("NoteNm").Value.ToString(), oFont, Brushes.Black, New RectangleF(snX + 20.0F, snY, 50.0F, 5.0F), oFormat)
        e.Graphics.DrawString(dgv.Cells("StatNm").Value.ToString(), oFont, Brushes.Black, snX + 70.0F, snY)
        e.Graphics.DrawString(dgv.Cells("Address").Value.ToString(), oFont, Brushes.Black, snX + 95.0F, snY)
        e.Graphics.DrawString(dgv.Cells("company").Value.ToString(), oFont, Brushes.Black, New RectangleF(snX + 120.0F, snY, 30.0F, 5.0F), oFormat)
        e.Graphics.DrawString(dgv.Cells("m_no").Value.ToString(), oFont, Brushes.Black, snX + 150.0F, snY)
        e.Graphics.DrawString(dgv.Cells("m_date").Value.ToString(), oFont, Brushes.Black, snX + 175.0F, snY)
        e.Graphics.DrawString(dgv.Cells("j_name").Value.ToString(), oFont, Brushes.Black, New RectangleF(snX + 200.0F, snY, 25.0F, 5.0F), oFormat)
        e.Graphics.DrawString(dgv.Cells("CloseDate").Value.ToString(), oFont, Brushes.Black, snX + 225.0F, snY)
        oFormat.Alignment = StringAlignment.Center
        e.Graphics.DrawString(dgv.Cells("KukanNo").Value.ToString(), oFont, Brushes.Black, snX + 258.0F, snY, oFormat)

        oFormat.Dispose()
    End Sub

    'ダウンロード一覧表　見出し印刷
    Private Sub PrintDownloadOut_(ByVal snX As Single, ByVal snY As Single, ByVal oFont As Font, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Header of the download list. Its columns at 0, 15, 40 mm and onwards match
        ' PrintDownloadLine_, and the title is centred at 150 mm, as in the notice header.
        Dim oFormat As New StringFormat

        oFormat.Alignment = StringAlignment.Far
        e.Graphics.DrawString("作成日：" & Now.ToString("yyyy/MM/dd"), oFont, Brushes.Black, snX + 260.0F, snY - 5.0F, oFormat)
        e.Graphics.DrawString("ページ：" & m_iPage.ToString(), oFont, Brushes.Black, snX + 227.0F, snY)

        oFormat.Alignment = StringAlignment.Center
        e.Graphics.DrawString(m_sPrint, New Font("メイリオ", 12), Brushes.Black, 150.0F, snY, oFormat)

        snY += 10.0F
        e.Graphics.DrawString("マニ区分", oFont, Brushes.Black, snX, snY)
        e.Graphics.DrawString("交付番号", oFont, Brushes.Black, snX + 15.0F, snY)
        e.Graphics.DrawString("廃棄物種類", oFont, Brushes.Black, snX + 40.0F, snY)
        e.Graphics.DrawString("廃棄物数量", oFont, Brushes.Black, snX + 65.0F, snY)
        e.Graphics.DrawString("処分方法", oFont, Brushes.Black, snX + 90.0F, snY)
        e.Graphics.DrawString("交付日", oFont, Brushes.Black, snX + 115.0F, snY)
        e.Graphics.DrawString("処分終了日", oFont, Brushes.Black, snX + 140.0F, snY)
        e.Graphics.DrawString("排出事業者", oFont, Brushes.Black, snX + 165.0F, snY)
        e.Graphics.DrawString("運搬受託者", oFont, Brushes.Black, snX + 200.0F, snY)
        e.Graphics.DrawString("処分受託者", oFont, Brushes.Black, snX + 235.0F, snY)

        snY += 5.0F
        e.Graphics.DrawString("登録番号", oFont, Brushes.Black, snX, snY)
        e.Graphics.DrawString("", oFont, Brushes.Black, snX + 15.0F, snY)
        e.Graphics.DrawString("廃棄物名称", oFont, Brushes.Black, snX + 40.0F, snY)
        e.Graphics.DrawString("単　　　位", oFont, Brushes.Black, snX + 65.0F, snY)
        e.Graphics.DrawString("", oFont, Brushes.Black, snX + 90.0F, snY)
        e.Graphics.DrawString("運搬終了日", oFont, Brushes.Black, snX + 115.0F, snY)
        e.Graphics.DrawString("最終終了日", oFont, Brushes.Black, snX + 140.0F, snY)
        e.Graphics.DrawString("排出事業場", oFont, Brushes.Black, snX + 165.0F, snY)
        e.Graphics.DrawString("運搬担当者", oFont, Brushes.Black, snX + 200.0F, snY)
        e.Graphics.DrawString("最終受託者", oFont, Brushes.Black, snX + 235.0F, snY)

        snY += 5.0F
        e.Graphics.DrawLine(New Pen(Color.Black, 0.1F), snX, snY, snX + 267, snY)

    End Sub

    'ダウンロード一覧表　明細印刷
    Private Sub PrintDownloadLine_(ByVal snX As Single, ByVal snY As Single, ByVal oFont As Font, ByVal dgv As DataGridViewRow, ByVal drR19 As dsSanpaiWEB.dtR19Row, ByVal drR13 As dsSanpaiWEB.dtR13Row, ByVal oPrint As PrintDocument, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Draws one two-line download row from grid cells plus the optional R19 and R13 rows.
        ' Names use an 8-point font so they fit the narrow boxes.
        Dim oFormat As New StringFormat
        Dim mFont As New Font("メイリオ", 8)
        Dim sMDate As String = ""
        Dim sTDate As String = ""
        Dim sSdate As String = ""
        Dim sSSdate As String = ""

        ' Dates stored as numbers get slashes from the custom numeric format; for example,
        ' 12345678 becomes 1234/56/78. Non-numeric values leave the date blank.
        If IsNumeric(dgv.Cells("MdateR18").Value.ToString) Then sMDate = CInt(dgv.Cells("MdateR18").Value).ToString("0000/00/00")
        If (drR19 IsNot Nothing) AndAlso IsNumeric(drR19.Tdate) Then sTDate = CInt(drR19.Tdate).ToString("0000/00/00")
        If IsNumeric(dgv.Cells("SdateR18").Value) Then sSdate = CInt(dgv.Cells("SdateR18").Value).ToString("0000/00/00")
        If drR13 IsNot Nothing AndAlso IsNumeric(drR13.SSdate) Then sSSdate = CInt(drR13.SSdate).ToString("0000/00/00")

        oFormat.FormatFlags = StringFormatFlags.NoWrap
        oFormat.Alignment = StringAlignment.Near
        e.Graphics.DrawString(dgv.Cells("db_ManiKbnNameR18").Value.ToString(), oFont, Brushes.Black, snX, snY)
        e.Graphics.DrawString(dgv.Cells("MnoR18").Value.ToString(), oFont, Brushes.Black, snX + 15.0F, snY)
        e.Graphics.DrawString(dgv.Cells("db_KindNameR18").Value.ToString(), mFont, Brushes.Black, New RectangleF(snX + 40.0F, snY, 25.0F, 5.0F), oFormat)
        e.Graphics.DrawString(dgv.Cells("QuantR18").Value.ToString(), oFont, Brushes.Black, snX + 65.0F, snY)
        e.Graphics.DrawString(dgv.Cells("db_ShNameR18").Value.ToString(), mFont, Brushes.Black, New RectangleF(snX + 90.0F, snY, 25.0F, 5.0F), oFormat)
        e.Graphics.DrawString(sMDate, oFont, Brushes.Black, snX + 115.0F, snY)
        e.Graphics.DrawString(sSdate, oFont, Brushes.Black, snX + 140.0F, snY)
        e.Graphics.DrawString(dgv.Cells("db_HnameR18").Value.ToString(), mFont, Brushes.Black, New RectangleF(snX + 165.0F, snY, 35.0F, 5.0F), oFormat)
        ' With no R19 row, the carrier name and carrier person are not drawn.
        If drR19 IsNot Nothing Then
            e.Graphics.DrawString(drR19.Tname, mFont, Brushes.Black, New RectangleF(snX + 200.0F, snY, 35.0F, 5.0F), oFormat)
        End If
        e.Graphics.DrawString(dgv.Cells("db_SnameR18").Value.ToString(), mFont, Brushes.Black, New RectangleF(snX + 235.0F, snY, 35.0F, 5.0F), oFormat)


        snY += 5.0F
        e.Graphics.DrawString(dgv.Cells("web_KeyNumR18").Value.ToString(), oFont, Brushes.Black, snX, snY)
        e.Graphics.DrawString(dgv.Cells("db_NameNameR18").Value.ToString(), oFont, Brushes.Black, New RectangleF(snX + 40.0F, snY, 25.0F, 5.0F), oFormat)
        e.Graphics.DrawString(dgv.Cells("db_UnNameR18").Value.ToString(), oFont, Brushes.Black, snX + 65.0F, snY)
        e.Graphics.DrawString(sTDate, oFont, Brushes.Black, snX + 115.0F, snY)
        e.Graphics.DrawString(sSSdate, oFont, Brushes.Black, snX + 140.0F, snY)
        e.Graphics.DrawString(dgv.Cells("db_JnameR18").Value.ToString(), mFont, Brushes.Black, New RectangleF(snX + 165.0F, snY, 35.0F, 5.0F), oFormat)
        If drR19 IsNot Nothing Then
            e.Graphics.DrawString(drR19.Utanto, mFont, Brushes.Black, New RectangleF(snX + 200.0F, snY, 35.0F, 5.0F), oFormat)
        End If
        If drR13 IsNot Nothing Then
            e.Graphics.DrawString(drR13.db_SSname, mFont, Brushes.Black, New RectangleF(snX + 235.0F, snY, 35.0F, 5.0F), oFormat)
        End If
        oFormat.Dispose()
        mFont.Dispose()


    End Sub

    ''' <summary>
    ''' Adds one node per printed row, with the page number in Tag, which treList_AfterSelect uses
    ''' to move the preview. The node text is the discharger name from GetM01. For kinds 1 to 3 the
    ''' key and code are appended, as in name(123-0501 ).
    ''' </summary>
    Private Sub SetTreeViewRoot_(ByVal dr As dsAspTable.dtPrintManiExRow, ByVal iPage As Integer)
        Dim sText As String = ""
        If dr IsNot Nothing Then
            sText = "(" & dr.h_code.ToString & ")"
            sText = GetM01(dr.h_code, 2)
            Select Case m_iPrint
                Case PRINT_LST_RESEV, PRINT_LST_TRANS, PRINT_LST_ERR
                    sText = sText & "(" & dr.key_num.ToString() & "-" & dr.jwnet_code & " )"
                Case PRINT_LST_CNENT, PRINT_LST_DNENT, PRINT_LST_FNENT
                Case Else

            End Select

            With Me.treList
                .Nodes.Add(sText)
                .Nodes(.Nodes.Count - 1).Tag = iPage.ToString()
            End With
        Else
            With Me.treList
                If .Nodes.Count > .VisibleCount Then
                    .Nodes.Add("")
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Node for the notice list: the notice number with the notice name in brackets, tagged with
    ''' the page as an Integer.
    ''' </summary>
    Private Sub SetTreeViewAgre_(ByVal dgv As DataGridViewRow, ByVal iPage As Integer)
        Dim sText As String = ""
        If dgv IsNot Nothing Then
            sText = dgv.Cells("NoteNo").Value.ToString
            sText = sText & "(" & dgv.Cells("NoteNm").Value.ToString & ")"
            With Me.treList
                .Nodes.Add(sText)
                .Nodes(.Nodes.Count - 1).Tag = iPage
            End With
        Else
            With Me.treList
                If .Nodes.Count > .VisibleCount Then
                    .Nodes.Add(sText)
                End If
            End With
        End If
    End Sub


    ''' <summary>
    ''' Node for the download list: the manifest number with the discharger name in brackets, tagged
    ''' with the page as an Integer.
    ''' </summary>
    Private Sub SetTreeViewDownload_(ByVal dgv As DataGridViewRow, ByVal iPage As Integer)
        Dim sText As String = ""
        If dgv IsNot Nothing Then
            sText = dgv.Cells("MnoR18").Value.ToString
            sText = sText & " (" & dgv.Cells("db_HnameR18").Value.ToString & ")"
            With Me.treList
                .Nodes.Add(sText)
                .Nodes(.Nodes.Count - 1).Tag = iPage
            End With
        Else
            With Me.treList
                If .Nodes.Count > .VisibleCount Then
                    .Nodes.Add(sText)
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' The item's Tag must convert to one of the PRINT_ZOOM_ values. Any other value leaves the
    ''' zoom unchanged.
    ''' </summary>
    Private Sub pS_ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim tsmi As ToolStripMenuItem = CType(sender, ToolStripMenuItem)

        With ppcPreview
            Select Case CInt(tsmi.Tag)
                Case PRINT_ZOOM_WID 'ページ幅
                    ' Page width divides the control width, less 15, by the page width in
                    ' hundredths of an inch. For example, a 1000-wide control and a landscape A4
                    ' page 1169 wide give a zoom of about 0.84.
                    .Zoom = CDbl((.Width - 15) / m_oDoc.DefaultPageSettings.Bounds.Width)
                Case PRINT_ZOOM_ALL 'ページ全体
                    ' AutoZoom fits the whole page. Setting any fixed Zoom in the other cases
                    ' turns it off again.
                    .AutoZoom = True
                Case PRINT_ZOOM_400 '400%
                    .Zoom = 4.0
                Case PRINT_ZOOM_300 '300%
                    .Zoom = 3.0
                Case PRINT_ZOOM_200 '200%
                    .Zoom = 2.0
                Case PRINT_ZOOM_150 '150%
                    .Zoom = 1.5
                Case PRINT_ZOOM_125 '125%
                    .Zoom = 1.25
                Case PRINT_ZOOM_100 '100%
                    .Zoom = 1.0
                Case PRINT_ZOOM_075 '75%
                    .Zoom = 0.75
                Case PRINT_ZOOM_050 '50%
                    .Zoom = 0.5
                Case PRINT_ZOOM_025 '25%
                    .Zoom = 0.25
            End Select
        End With
    End Sub

    '<summary>次ページ処理</summary>
    Private Sub tsbNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbNext.Click
        With ppcPreview
            ' StartPage is zero-based, so a later page exists while m_iMax exceeds StartPage + 1.
            ' For example, with m_iMax 3, Next stops at StartPage 2, the third page.
            If m_iMax > .StartPage + 1 Then
                .StartPage += 1
                Call PageView_(.StartPage + 1)
            End If
        End With
    End Sub

    '<summary>前ページ処理</summary>
    Private Sub tsbPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbPrevious.Click
        With ppcPreview
            ' Stops at StartPage 0, the first page, and the label again shows the one-based
            ' number.
            If .StartPage - 1 >= 0 Then
                .StartPage -= 1
                Call PageView_(.StartPage + 1)
            End If
        End With
    End Sub

    '<summary>ページ番号表示</summary>
    Private Sub PageView_(ByVal intPage As Integer)
        ' Shows the current page and the total with thousands separators, for example "3/12" or
        ' "1,204/1,500".
        Me.tstPage.Text = intPage.ToString("#,##0") & "/" & m_iMax.ToString("#,##0")
    End Sub

    ' 帳票の印刷
    Private Sub DoPrint_()
        ' Resets the drawing cursor so the print starts at page 1, row 0, whatever state the
        ' preview left behind, then offers pages 1 to m_iMax. A range choice relies on the page
        ' records made during the preview.
        Dim dlPrint As New PrintDialog()

        m_iPage = 0
        m_iRow = 0
        m_iKey = 0
        With dlPrint
            ' PrintDialogの初期設定を行う
            .PrinterSettings.DefaultPageSettings.Landscape = True  ' 横向き指定
            ' どのページを印刷するかを設定するラジオボタンを選択可能にする
            .AllowSomePages = True
            ' 有効な印刷ページ範囲をプレビューページの範囲にする
            .PrinterSettings.MinimumPage = 1
            ' The largest page offered is the preview's page count, so the preview has to reach
            ' the last row first.
            .PrinterSettings.MaximumPage = m_iMax
            ' 初期の選択をプレビューの全ページにする
            .PrinterSettings.FromPage = .PrinterSettings.MinimumPage
            .PrinterSettings.ToPage = .PrinterSettings.MaximumPage

            ' 64bit OSの時は、.NET Frameworkのダイアログではなく、Windowsのダイアログを使用する
            If IntPtr.Size = 8 Then
                .UseEXDialog = True
            End If

            ' ダイアログを表示する
            If .ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then

                ' 印刷を実行する
                With m_oDoc
                    .PrinterSettings = dlPrint.PrinterSettings
                    ' Margins are worked out again from the chosen printer's hard margins, in
                    ' millimetres, as in DoPrintPreview_.
                    .DefaultPageSettings.Margins.Left = CInt(.DefaultPageSettings.HardMarginX * 0.254F)
                    .DefaultPageSettings.Margins.Top = CInt(.DefaultPageSettings.HardMarginY * 0.254F)
                    ' Mono's preview control leaves its PreviewPrintController on the document, so the
                    ' printer's own controller is set back before printing.
                    .PrintController = New StandardPrintController()
                    ' Print drives PrintPage_ through the same page routines as the preview, this
                    ' time with IsPreview False. No tree nodes or page records are made, and the
                    ' margin offsets apply.
                    .Print()
                End With
            End If
        End With
    End Sub

End Class
