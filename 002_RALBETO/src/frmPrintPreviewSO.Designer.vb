<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintPreviewSO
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrintPreviewSO))
        Me.bngPosition = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.tsbPrevious = New System.Windows.Forms.ToolStripButton()
        Me.tstPage = New System.Windows.Forms.ToolStripTextBox()
        Me.tsbNext = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsdZoom = New System.Windows.Forms.ToolStripDropDownButton()
        Me.tsmWidth = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmZentai = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm400 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm300 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm200 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm150 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm125 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm100 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm75 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm50 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.tsbPrint = New System.Windows.Forms.ToolStripButton()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.treList = New System.Windows.Forms.TreeView()
        Me.ppcPreview = New System.Windows.Forms.PrintPreviewControl()
        CType(Me.bngPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bngPosition.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'bngPosition
        '
        Me.bngPosition.AddNewItem = Nothing
        Me.bngPosition.CountItem = Nothing
        Me.bngPosition.DeleteItem = Nothing
        Me.bngPosition.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbPrevious, Me.tstPage, Me.tsbNext, Me.ToolStripSeparator1, Me.tsdZoom, Me.tsbClose, Me.tsbPrint})
        Me.bngPosition.Location = New System.Drawing.Point(0, 0)
        Me.bngPosition.MoveFirstItem = Nothing
        Me.bngPosition.MoveLastItem = Nothing
        Me.bngPosition.MoveNextItem = Nothing
        Me.bngPosition.MovePreviousItem = Nothing
        Me.bngPosition.Name = "bngPosition"
        Me.bngPosition.PositionItem = Nothing
        Me.bngPosition.Size = New System.Drawing.Size(1008, 33)
        Me.bngPosition.TabIndex = 5
        Me.bngPosition.Text = "BindingNavigator1"
        '
        'tsbPrevious
        '
        Me.tsbPrevious.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.tsbPrevious.Image = CType(resources.GetObject("tsbPrevious.Image"), System.Drawing.Image)
        Me.tsbPrevious.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbPrevious.Name = "tsbPrevious"
        Me.tsbPrevious.Size = New System.Drawing.Size(51, 30)
        Me.tsbPrevious.Text = "前頁"
        '
        'tstPage
        '
        Me.tstPage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.tstPage.Name = "tstPage"
        Me.tstPage.ReadOnly = True
        Me.tstPage.Size = New System.Drawing.Size(100, 33)
        Me.tstPage.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tsbNext
        '
        Me.tsbNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.tsbNext.Image = CType(resources.GetObject("tsbNext.Image"), System.Drawing.Image)
        Me.tsbNext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbNext.Name = "tsbNext"
        Me.tsbNext.Size = New System.Drawing.Size(51, 30)
        Me.tsbNext.Text = "次頁"
        Me.tsbNext.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 33)
        '
        'tsdZoom
        '
        Me.tsdZoom.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsdZoom.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmWidth, Me.tsmZentai, Me.tsm400, Me.tsm300, Me.tsm200, Me.tsm150, Me.tsm125, Me.tsm100, Me.tsm75, Me.tsm50, Me.tsm25})
        Me.tsdZoom.Image = CType(resources.GetObject("tsdZoom.Image"), System.Drawing.Image)
        Me.tsdZoom.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsdZoom.Name = "tsdZoom"
        Me.tsdZoom.Size = New System.Drawing.Size(29, 30)
        Me.tsdZoom.Text = "ToolStripDropDownButton1"
        '
        'tsmWidth
        '
        Me.tsmWidth.Name = "tsmWidth"
        Me.tsmWidth.Size = New System.Drawing.Size(128, 22)
        Me.tsmWidth.Tag = "1"
        Me.tsmWidth.Text = "ページ幅"
        '
        'tsmZentai
        '
        Me.tsmZentai.Name = "tsmZentai"
        Me.tsmZentai.Size = New System.Drawing.Size(128, 22)
        Me.tsmZentai.Tag = "2"
        Me.tsmZentai.Text = "ページ全体"
        '
        'tsm400
        '
        Me.tsm400.Name = "tsm400"
        Me.tsm400.Size = New System.Drawing.Size(128, 22)
        Me.tsm400.Tag = "3"
        Me.tsm400.Text = "４００％"
        '
        'tsm300
        '
        Me.tsm300.Name = "tsm300"
        Me.tsm300.Size = New System.Drawing.Size(128, 22)
        Me.tsm300.Tag = "4"
        Me.tsm300.Text = "３００％"
        '
        'tsm200
        '
        Me.tsm200.Name = "tsm200"
        Me.tsm200.Size = New System.Drawing.Size(128, 22)
        Me.tsm200.Tag = "5"
        Me.tsm200.Text = "２００％"
        '
        'tsm150
        '
        Me.tsm150.Name = "tsm150"
        Me.tsm150.Size = New System.Drawing.Size(128, 22)
        Me.tsm150.Tag = "6"
        Me.tsm150.Text = "１５０％"
        '
        'tsm125
        '
        Me.tsm125.Name = "tsm125"
        Me.tsm125.Size = New System.Drawing.Size(128, 22)
        Me.tsm125.Tag = "7"
        Me.tsm125.Text = "１２５％"
        '
        'tsm100
        '
        Me.tsm100.Name = "tsm100"
        Me.tsm100.Size = New System.Drawing.Size(128, 22)
        Me.tsm100.Tag = "8"
        Me.tsm100.Text = "１００％"
        '
        'tsm75
        '
        Me.tsm75.Name = "tsm75"
        Me.tsm75.Size = New System.Drawing.Size(128, 22)
        Me.tsm75.Tag = "9"
        Me.tsm75.Text = "　７５％"
        '
        'tsm50
        '
        Me.tsm50.Name = "tsm50"
        Me.tsm50.Size = New System.Drawing.Size(128, 22)
        Me.tsm50.Tag = "10"
        Me.tsm50.Text = "　５０％"
        '
        'tsm25
        '
        Me.tsm25.Name = "tsm25"
        Me.tsm25.Size = New System.Drawing.Size(128, 22)
        Me.tsm25.Tag = "11"
        Me.tsm25.Text = "　２５％"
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
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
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
        Me.treList.TabIndex = 5
        '
        'ppcPreview
        '
        Me.ppcPreview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ppcPreview.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.ppcPreview.Location = New System.Drawing.Point(0, 0)
        Me.ppcPreview.Name = "ppcPreview"
        Me.ppcPreview.Size = New System.Drawing.Size(669, 628)
        Me.ppcPreview.TabIndex = 6
        '
        'frmPrintPreviewSO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.bngPosition)
        Me.MinimumSize = New System.Drawing.Size(1024, 700)
        Me.Name = "frmPrintPreviewSO"
        Me.Text = "ＡＳＰ印刷プレビュー"
        CType(Me.bngPosition, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bngPosition.ResumeLayout(False)
        Me.bngPosition.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bngPosition As System.Windows.Forms.BindingNavigator
    Friend WithEvents tsbPrevious As System.Windows.Forms.ToolStripButton
    Friend WithEvents tstPage As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsdZoom As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tsmWidth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmZentai As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm400 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm300 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm200 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm150 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm125 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm100 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm75 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm50 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents treList As System.Windows.Forms.TreeView
    Friend WithEvents ppcPreview As System.Windows.Forms.PrintPreviewControl
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbPrint As System.Windows.Forms.ToolStripButton
End Class
