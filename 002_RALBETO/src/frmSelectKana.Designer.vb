<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectKana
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnKanaA = New System.Windows.Forms.Button
        Me.btnKanaKa = New System.Windows.Forms.Button
        Me.btnKanaSa = New System.Windows.Forms.Button
        Me.btnKanaTa = New System.Windows.Forms.Button
        Me.btnKanaNa = New System.Windows.Forms.Button
        Me.btnKanaHa = New System.Windows.Forms.Button
        Me.btnKanaMa = New System.Windows.Forms.Button
        Me.btnKanaYa = New System.Windows.Forms.Button
        Me.btnKanaRa = New System.Windows.Forms.Button
        Me.btnKanaWa = New System.Windows.Forms.Button
        Me.btnAll = New System.Windows.Forms.Button
        Me.dgvList = New System.Windows.Forms.DataGridView
        Me.colCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colPlace = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colKana = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colAdr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colEdi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblCount = New System.Windows.Forms.Label
        Me.btnSelect = New System.Windows.Forms.Button
        Me.btnExclude = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        CType(Me.dgvList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnKanaA
        '
        Me.btnKanaA.Location = New System.Drawing.Point(8, 8)
        Me.btnKanaA.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnKanaA.Name = "btnKanaA"
        Me.btnKanaA.Size = New System.Drawing.Size(40, 28)
        Me.btnKanaA.TabIndex = 1
        Me.btnKanaA.Tag = "0"
        Me.btnKanaA.Text = "あ"
        Me.btnKanaA.UseVisualStyleBackColor = True
        '
        'btnKanaKa
        '
        Me.btnKanaKa.Location = New System.Drawing.Point(51, 8)
        Me.btnKanaKa.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnKanaKa.Name = "btnKanaKa"
        Me.btnKanaKa.Size = New System.Drawing.Size(40, 28)
        Me.btnKanaKa.TabIndex = 2
        Me.btnKanaKa.Tag = "1"
        Me.btnKanaKa.Text = "か"
        Me.btnKanaKa.UseVisualStyleBackColor = True
        '
        'btnKanaSa
        '
        Me.btnKanaSa.Location = New System.Drawing.Point(94, 8)
        Me.btnKanaSa.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnKanaSa.Name = "btnKanaSa"
        Me.btnKanaSa.Size = New System.Drawing.Size(40, 28)
        Me.btnKanaSa.TabIndex = 3
        Me.btnKanaSa.Tag = "2"
        Me.btnKanaSa.Text = "さ"
        Me.btnKanaSa.UseVisualStyleBackColor = True
        '
        'btnKanaTa
        '
        Me.btnKanaTa.Location = New System.Drawing.Point(137, 8)
        Me.btnKanaTa.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnKanaTa.Name = "btnKanaTa"
        Me.btnKanaTa.Size = New System.Drawing.Size(40, 28)
        Me.btnKanaTa.TabIndex = 4
        Me.btnKanaTa.Tag = "3"
        Me.btnKanaTa.Text = "た"
        Me.btnKanaTa.UseVisualStyleBackColor = True
        '
        'btnKanaNa
        '
        Me.btnKanaNa.Location = New System.Drawing.Point(180, 8)
        Me.btnKanaNa.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnKanaNa.Name = "btnKanaNa"
        Me.btnKanaNa.Size = New System.Drawing.Size(40, 28)
        Me.btnKanaNa.TabIndex = 5
        Me.btnKanaNa.Tag = "4"
        Me.btnKanaNa.Text = "な"
        Me.btnKanaNa.UseVisualStyleBackColor = True
        '
        'btnKanaHa
        '
        Me.btnKanaHa.Location = New System.Drawing.Point(223, 8)
        Me.btnKanaHa.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnKanaHa.Name = "btnKanaHa"
        Me.btnKanaHa.Size = New System.Drawing.Size(40, 28)
        Me.btnKanaHa.TabIndex = 6
        Me.btnKanaHa.Tag = "5"
        Me.btnKanaHa.Text = "は"
        Me.btnKanaHa.UseVisualStyleBackColor = True
        '
        'btnKanaMa
        '
        Me.btnKanaMa.Location = New System.Drawing.Point(266, 8)
        Me.btnKanaMa.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnKanaMa.Name = "btnKanaMa"
        Me.btnKanaMa.Size = New System.Drawing.Size(40, 28)
        Me.btnKanaMa.TabIndex = 7
        Me.btnKanaMa.Tag = "6"
        Me.btnKanaMa.Text = "ま"
        Me.btnKanaMa.UseVisualStyleBackColor = True
        '
        'btnKanaYa
        '
        Me.btnKanaYa.Location = New System.Drawing.Point(309, 8)
        Me.btnKanaYa.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnKanaYa.Name = "btnKanaYa"
        Me.btnKanaYa.Size = New System.Drawing.Size(40, 28)
        Me.btnKanaYa.TabIndex = 8
        Me.btnKanaYa.Tag = "7"
        Me.btnKanaYa.Text = "や"
        Me.btnKanaYa.UseVisualStyleBackColor = True
        '
        'btnKanaRa
        '
        Me.btnKanaRa.Location = New System.Drawing.Point(352, 8)
        Me.btnKanaRa.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnKanaRa.Name = "btnKanaRa"
        Me.btnKanaRa.Size = New System.Drawing.Size(40, 28)
        Me.btnKanaRa.TabIndex = 9
        Me.btnKanaRa.Tag = "8"
        Me.btnKanaRa.Text = "ら"
        Me.btnKanaRa.UseVisualStyleBackColor = True
        '
        'btnKanaWa
        '
        Me.btnKanaWa.Location = New System.Drawing.Point(395, 8)
        Me.btnKanaWa.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnKanaWa.Name = "btnKanaWa"
        Me.btnKanaWa.Size = New System.Drawing.Size(40, 28)
        Me.btnKanaWa.TabIndex = 10
        Me.btnKanaWa.Tag = "9"
        Me.btnKanaWa.Text = "わ"
        Me.btnKanaWa.UseVisualStyleBackColor = True
        '
        'btnAll
        '
        Me.btnAll.Location = New System.Drawing.Point(448, 8)
        Me.btnAll.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnAll.Name = "btnAll"
        Me.btnAll.Size = New System.Drawing.Size(40, 28)
        Me.btnAll.TabIndex = 11
        Me.btnAll.Tag = "-1"
        Me.btnAll.Text = "全"
        Me.btnAll.UseVisualStyleBackColor = True
        '
        'dgvList
        '
        Me.dgvList.AllowUserToAddRows = False
        Me.dgvList.AllowUserToDeleteRows = False
        Me.dgvList.AllowUserToResizeRows = False
        Me.dgvList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colCode, Me.colPlace, Me.colKana, Me.colName, Me.colAdr, Me.colEdi})
        Me.dgvList.Location = New System.Drawing.Point(8, 44)
        Me.dgvList.MultiSelect = False
        Me.dgvList.Name = "dgvList"
        Me.dgvList.ReadOnly = True
        Me.dgvList.RowHeadersVisible = False
        Me.dgvList.RowTemplate.Height = 21
        Me.dgvList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvList.Size = New System.Drawing.Size(720, 360)
        Me.dgvList.TabIndex = 20
        '
        'colCode
        '
        Me.colCode.HeaderText = "コード"
        Me.colCode.Name = "colCode"
        Me.colCode.ReadOnly = True
        Me.colCode.Width = 70
        Me.colCode.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'colPlace
        '
        Me.colPlace.HeaderText = "事業場"
        Me.colPlace.Name = "colPlace"
        Me.colPlace.ReadOnly = True
        Me.colPlace.Width = 60
        Me.colPlace.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'colKana
        '
        Me.colKana.HeaderText = "フリガナ"
        Me.colKana.Name = "colKana"
        Me.colKana.ReadOnly = True
        Me.colKana.Width = 130
        '
        'colName
        '
        Me.colName.HeaderText = "名称"
        Me.colName.Name = "colName"
        Me.colName.ReadOnly = True
        Me.colName.Width = 220
        '
        'colAdr
        '
        Me.colAdr.HeaderText = "住所"
        Me.colAdr.Name = "colAdr"
        Me.colAdr.ReadOnly = True
        Me.colAdr.Width = 240
        '
        'colEdi
        '
        Me.colEdi.HeaderText = "加入者番号"
        Me.colEdi.Name = "colEdi"
        Me.colEdi.ReadOnly = True
        Me.colEdi.Width = 90
        '
        'lblCount
        '
        Me.lblCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCount.Location = New System.Drawing.Point(8, 418)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(120, 20)
        Me.lblCount.TabIndex = 21
        Me.lblCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Location = New System.Drawing.Point(448, 412)
        Me.btnSelect.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(90, 30)
        Me.btnSelect.TabIndex = 30
        Me.btnSelect.Text = "選択"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'btnExclude
        '
        Me.btnExclude.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExclude.Location = New System.Drawing.Point(541, 412)
        Me.btnExclude.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnExclude.Name = "btnExclude"
        Me.btnExclude.Size = New System.Drawing.Size(90, 30)
        Me.btnExclude.TabIndex = 31
        Me.btnExclude.Text = "F5 除外"
        Me.btnExclude.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(634, 412)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 30)
        Me.btnClose.TabIndex = 32
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmSelectKana
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(736, 450)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.btnExclude)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.lblCount)
        Me.Controls.Add(Me.dgvList)
        Me.Controls.Add(Me.btnKanaA)
        Me.Controls.Add(Me.btnKanaKa)
        Me.Controls.Add(Me.btnKanaSa)
        Me.Controls.Add(Me.btnKanaTa)
        Me.Controls.Add(Me.btnKanaNa)
        Me.Controls.Add(Me.btnKanaHa)
        Me.Controls.Add(Me.btnKanaMa)
        Me.Controls.Add(Me.btnKanaYa)
        Me.Controls.Add(Me.btnKanaRa)
        Me.Controls.Add(Me.btnKanaWa)
        Me.Controls.Add(Me.btnAll)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(600, 300)
        Me.Name = "frmSelectKana"
        Me.ShowInTaskbar = False
        Me.Text = "カナ検索"
        CType(Me.dgvList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnKanaA As System.Windows.Forms.Button
    Friend WithEvents btnKanaKa As System.Windows.Forms.Button
    Friend WithEvents btnKanaSa As System.Windows.Forms.Button
    Friend WithEvents btnKanaTa As System.Windows.Forms.Button
    Friend WithEvents btnKanaNa As System.Windows.Forms.Button
    Friend WithEvents btnKanaHa As System.Windows.Forms.Button
    Friend WithEvents btnKanaMa As System.Windows.Forms.Button
    Friend WithEvents btnKanaYa As System.Windows.Forms.Button
    Friend WithEvents btnKanaRa As System.Windows.Forms.Button
    Friend WithEvents btnKanaWa As System.Windows.Forms.Button
    Friend WithEvents btnAll As System.Windows.Forms.Button
    Friend WithEvents dgvList As System.Windows.Forms.DataGridView
    Friend WithEvents colCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPlace As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colKana As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colAdr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colEdi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents btnExclude As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
