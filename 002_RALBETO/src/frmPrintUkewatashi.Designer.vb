<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintUkewatashi
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrintUkewatashi))
        Me.bnPosition = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.tsbPageIndex = New System.Windows.Forms.ToolStripButton()
        Me.tsbFirst = New System.Windows.Forms.ToolStripButton()
        Me.tsbPrev = New System.Windows.Forms.ToolStripButton()
        Me.tstPage = New System.Windows.Forms.ToolStripTextBox()
        Me.tslMaxPage = New System.Windows.Forms.ToolStripLabel()
        Me.tsbNext = New System.Windows.Forms.ToolStripButton()
        Me.tsbLast = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsdZoom = New System.Windows.Forms.ToolStripDropDownButton()
        Me.Tsm_PageWidth = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsm_Zentai = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsm_400 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsm_300 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsm_200 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsm_150 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsm_125 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsm_100 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsm_75 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsm_50 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tsm_25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.tsbPrint = New System.Windows.Forms.ToolStripButton()
        Me.tsbPdf = New System.Windows.Forms.ToolStripButton()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.treList = New System.Windows.Forms.TreeView()
        Me.ppcPreview = New System.Windows.Forms.PrintPreviewControl()
        CType(Me.bnPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnPosition.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'bnPosition
        '
        Me.bnPosition.AddNewItem = Nothing
        Me.bnPosition.CountItem = Nothing
        Me.bnPosition.DeleteItem = Nothing
        Me.bnPosition.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbPageIndex, Me.tsbFirst, Me.tsbPrev, Me.tstPage, Me.tslMaxPage, Me.tsbNext, Me.tsbLast, Me.ToolStripSeparator1, Me.tsdZoom, Me.tsbClose, Me.tsbPrint, Me.tsbPdf})
        Me.bnPosition.Location = New System.Drawing.Point(0, 0)
        Me.bnPosition.MoveFirstItem = Nothing
        Me.bnPosition.MoveLastItem = Nothing
        Me.bnPosition.MoveNextItem = Nothing
        Me.bnPosition.MovePreviousItem = Nothing
        Me.bnPosition.Name = "bnPosition"
        Me.bnPosition.PositionItem = Nothing
        Me.bnPosition.Size = New System.Drawing.Size(1008, 33)
        Me.bnPosition.TabIndex = 0
        Me.bnPosition.Text = "BindingNavigator1"
        '
        'tsbPageIndex
        '
        Me.tsbPageIndex.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbPageIndex.Image = CType(resources.GetObject("tsbPageIndex.Image"), System.Drawing.Image)
        Me.tsbPageIndex.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbPageIndex.Name = "tsbPageIndex"
        Me.tsbPageIndex.Size = New System.Drawing.Size(23, 30)
        Me.tsbPageIndex.Text = "見出し一覧"
        '
        'tsbFirst
        '
        Me.tsbFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbFirst.Image = CType(resources.GetObject("tsbFirst.Image"), System.Drawing.Image)
        Me.tsbFirst.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbFirst.Name = "tsbFirst"
        Me.tsbFirst.Size = New System.Drawing.Size(23, 30)
        Me.tsbFirst.Text = "最初のページ"
        '
        'tsbPrev
        '
        Me.tsbPrev.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbPrev.Image = CType(resources.GetObject("tsbPrev.Image"), System.Drawing.Image)
        Me.tsbPrev.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbPrev.Name = "tsbPrev"
        Me.tsbPrev.Size = New System.Drawing.Size(23, 30)
        Me.tsbPrev.Text = "前ページ"
        '
        'tstPage
        '
        Me.tstPage.Name = "tstPage"
        Me.tstPage.Size = New System.Drawing.Size(100, 33)
        Me.tstPage.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tslMaxPage
        '
        Me.tslMaxPage.Name = "tslMaxPage"
        Me.tslMaxPage.Size = New System.Drawing.Size(30, 30)
        Me.tslMaxPage.Text = "/999"
        '
        'tsbNext
        '
        Me.tsbNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbNext.Image = CType(resources.GetObject("tsbNext.Image"), System.Drawing.Image)
        Me.tsbNext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbNext.Name = "tsbNext"
        Me.tsbNext.Size = New System.Drawing.Size(23, 30)
        Me.tsbNext.Text = "次ページ"
        '
        'tsbLast
        '
        Me.tsbLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbLast.Image = CType(resources.GetObject("tsbLast.Image"), System.Drawing.Image)
        Me.tsbLast.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbLast.Name = "tsbLast"
        Me.tsbLast.Size = New System.Drawing.Size(23, 30)
        Me.tsbLast.Text = "最後のページ"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 33)
        '
        'tsdZoom
        '
        Me.tsdZoom.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsdZoom.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tsm_PageWidth, Me.Tsm_Zentai, Me.Tsm_400, Me.Tsm_300, Me.Tsm_200, Me.Tsm_150, Me.Tsm_125, Me.Tsm_100, Me.Tsm_75, Me.Tsm_50, Me.Tsm_25})
        Me.tsdZoom.Image = CType(resources.GetObject("tsdZoom.Image"), System.Drawing.Image)
        Me.tsdZoom.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsdZoom.Name = "tsdZoom"
        Me.tsdZoom.Size = New System.Drawing.Size(29, 30)
        Me.tsdZoom.Text = "ズーム"
        '
        'Tsm_PageWidth
        '
        Me.Tsm_PageWidth.Name = "Tsm_PageWidth"
        Me.Tsm_PageWidth.Size = New System.Drawing.Size(126, 22)
        Me.Tsm_PageWidth.Tag = "1"
        Me.Tsm_PageWidth.Text = "ページ幅"
        '
        'Tsm_Zentai
        '
        Me.Tsm_Zentai.Name = "Tsm_Zentai"
        Me.Tsm_Zentai.Size = New System.Drawing.Size(126, 22)
        Me.Tsm_Zentai.Tag = "2"
        Me.Tsm_Zentai.Text = "ページ全体"
        '
        'Tsm_400
        '
        Me.Tsm_400.Name = "Tsm_400"
        Me.Tsm_400.Size = New System.Drawing.Size(126, 22)
        Me.Tsm_400.Tag = "3"
        Me.Tsm_400.Text = "４００％"
        '
        'Tsm_300
        '
        Me.Tsm_300.Name = "Tsm_300"
        Me.Tsm_300.Size = New System.Drawing.Size(126, 22)
        Me.Tsm_300.Tag = "4"
        Me.Tsm_300.Text = "３００％"
        '
        'Tsm_200
        '
        Me.Tsm_200.Name = "Tsm_200"
        Me.Tsm_200.Size = New System.Drawing.Size(126, 22)
        Me.Tsm_200.Tag = "5"
        Me.Tsm_200.Text = "２００％"
        '
        'Tsm_150
        '
        Me.Tsm_150.Name = "Tsm_150"
        Me.Tsm_150.Size = New System.Drawing.Size(126, 22)
        Me.Tsm_150.Tag = "6"
        Me.Tsm_150.Text = "１５０％"
        '
        'Tsm_125
        '
        Me.Tsm_125.Name = "Tsm_125"
        Me.Tsm_125.Size = New System.Drawing.Size(126, 22)
        Me.Tsm_125.Tag = "7"
        Me.Tsm_125.Text = "１２５％"
        '
        'Tsm_100
        '
        Me.Tsm_100.Name = "Tsm_100"
        Me.Tsm_100.Size = New System.Drawing.Size(126, 22)
        Me.Tsm_100.Tag = "8"
        Me.Tsm_100.Text = "１００％"
        '
        'Tsm_75
        '
        Me.Tsm_75.Name = "Tsm_75"
        Me.Tsm_75.Size = New System.Drawing.Size(126, 22)
        Me.Tsm_75.Tag = "9"
        Me.Tsm_75.Text = "　７５％"
        '
        'Tsm_50
        '
        Me.Tsm_50.Name = "Tsm_50"
        Me.Tsm_50.Size = New System.Drawing.Size(126, 22)
        Me.Tsm_50.Tag = "10"
        Me.Tsm_50.Text = "　５０％"
        '
        'Tsm_25
        '
        Me.Tsm_25.Name = "Tsm_25"
        Me.Tsm_25.Size = New System.Drawing.Size(126, 22)
        Me.Tsm_25.Tag = "11"
        Me.Tsm_25.Text = "　２５％"
        '
        'tsbClose
        '
        Me.tsbClose.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbClose.AutoSize = False
        Me.tsbClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.tsbClose.Image = CType(resources.GetObject("tsbClose.Image"), System.Drawing.Image)
        Me.tsbClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Size = New System.Drawing.Size(95, 30)
        Me.tsbClose.Text = "閉じる"
        '
        'tsbPrint
        '
        Me.tsbPrint.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbPrint.AutoSize = False
        Me.tsbPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.tsbPrint.Image = CType(resources.GetObject("tsbPrint.Image"), System.Drawing.Image)
        Me.tsbPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbPrint.Name = "tsbPrint"
        Me.tsbPrint.Size = New System.Drawing.Size(95, 30)
        Me.tsbPrint.Text = "印刷"
        '
        'tsbPdf
        '
        Me.tsbPdf.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbPdf.AutoSize = False
        Me.tsbPdf.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbPdf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.tsbPdf.Image = CType(resources.GetObject("tsbPdf.Image"), System.Drawing.Image)
        Me.tsbPdf.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbPdf.Name = "tsbPdf"
        Me.tsbPdf.Size = New System.Drawing.Size(95, 30)
        Me.tsbPdf.Text = "ＰＤＦ"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 33)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.treList)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.ppcPreview)
        Me.SplitContainer1.Size = New System.Drawing.Size(1008, 628)
        Me.SplitContainer1.SplitterDistance = 335
        Me.SplitContainer1.TabIndex = 8
        '
        'treList
        '
        Me.treList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.treList.Location = New System.Drawing.Point(0, 0)
        Me.treList.Name = "treList"
        Me.treList.Size = New System.Drawing.Size(335, 628)
        Me.treList.TabIndex = 0
        '
        'ppcPreview
        '
        Me.ppcPreview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ppcPreview.Location = New System.Drawing.Point(0, 0)
        Me.ppcPreview.Name = "ppcPreview"
        Me.ppcPreview.Size = New System.Drawing.Size(669, 628)
        Me.ppcPreview.TabIndex = 0
        '
        'frmPrintUkewatashi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.bnPosition)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1024, 700)
        Me.Name = "frmPrintUkewatashi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmPrintUkewatashi"
        CType(Me.bnPosition, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnPosition.ResumeLayout(False)
        Me.bnPosition.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bnPosition As System.Windows.Forms.BindingNavigator
    Friend WithEvents tstPage As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsdZoom As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents Tsm_PageWidth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsm_Zentai As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsm_400 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsm_300 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsm_200 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsm_150 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsm_125 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsm_100 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsm_75 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsm_50 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tsm_25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents treList As System.Windows.Forms.TreeView
    Friend WithEvents ppcPreview As System.Windows.Forms.PrintPreviewControl
    Friend WithEvents tsbPageIndex As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbPrev As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents tslMaxPage As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbPdf As System.Windows.Forms.ToolStripButton


End Class
