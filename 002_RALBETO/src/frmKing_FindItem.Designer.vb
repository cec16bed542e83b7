<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKing_FindItem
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.dgvKind = New System.Windows.Forms.DataGridView
        Me.colKindCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colKindName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvName = New System.Windows.Forms.DataGridView
        Me.colNameCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colNameName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnSelect = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        CType(Me.dgvKind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(260, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "種類"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(276, 8)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(340, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "名称"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dgvKind
        '
        Me.dgvKind.AllowUserToAddRows = False
        Me.dgvKind.AllowUserToDeleteRows = False
        Me.dgvKind.AllowUserToResizeRows = False
        Me.dgvKind.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgvKind.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvKind.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colKindCode, Me.colKindName})
        Me.dgvKind.Location = New System.Drawing.Point(8, 31)
        Me.dgvKind.MultiSelect = False
        Me.dgvKind.Name = "dgvKind"
        Me.dgvKind.ReadOnly = True
        Me.dgvKind.RowHeadersVisible = False
        Me.dgvKind.RowTemplate.Height = 21
        Me.dgvKind.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvKind.Size = New System.Drawing.Size(260, 360)
        Me.dgvKind.TabIndex = 2
        '
        'colKindCode
        '
        Me.colKindCode.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colKindCode.HeaderText = "コード"
        Me.colKindCode.Name = "colKindCode"
        Me.colKindCode.ReadOnly = True
        Me.colKindCode.Width = 60
        '
        'colKindName
        '
        Me.colKindName.HeaderText = "種類"
        Me.colKindName.Name = "colKindName"
        Me.colKindName.ReadOnly = True
        Me.colKindName.Width = 180
        '
        'dgvName
        '
        Me.dgvName.AllowUserToAddRows = False
        Me.dgvName.AllowUserToDeleteRows = False
        Me.dgvName.AllowUserToResizeRows = False
        Me.dgvName.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvName.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvName.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colNameCode, Me.colNameName})
        Me.dgvName.Location = New System.Drawing.Point(276, 31)
        Me.dgvName.MultiSelect = False
        Me.dgvName.Name = "dgvName"
        Me.dgvName.ReadOnly = True
        Me.dgvName.RowHeadersVisible = False
        Me.dgvName.RowTemplate.Height = 21
        Me.dgvName.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvName.Size = New System.Drawing.Size(340, 360)
        Me.dgvName.TabIndex = 3
        '
        'colNameCode
        '
        Me.colNameCode.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colNameCode.HeaderText = "コード"
        Me.colNameCode.Name = "colNameCode"
        Me.colNameCode.ReadOnly = True
        Me.colNameCode.Width = 60
        '
        'colNameName
        '
        Me.colNameName.HeaderText = "名称"
        Me.colNameName.Name = "colNameName"
        Me.colNameName.ReadOnly = True
        Me.colNameName.Width = 260
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Location = New System.Drawing.Point(430, 400)
        Me.btnSelect.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(90, 30)
        Me.btnSelect.TabIndex = 4
        Me.btnSelect.Text = "選択"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(526, 400)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 30)
        Me.btnClose.TabIndex = 5
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmKing_FindItem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(624, 438)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.dgvName)
        Me.Controls.Add(Me.dgvKind)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(500, 300)
        Me.ShowInTaskbar = False
        Me.Name = "frmKing_FindItem"
        Me.Text = "種類・名称検索"
        CType(Me.dgvKind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dgvKind As System.Windows.Forms.DataGridView
    Friend WithEvents colKindCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colKindName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvName As System.Windows.Forms.DataGridView
    Friend WithEvents colNameCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colNameName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
