<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWebUpload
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWebUpload))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btnFind = New System.Windows.Forms.Button()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pgbUpcnt = New System.Windows.Forms.ProgressBar()
        Me.chkReserv = New System.Windows.Forms.CheckBox()
        Me.dgvTable = New System.Windows.Forms.DataGridView()
        Me.cmbTable = New GrapeCity.Win.Input.Combo()
        CType(Me.dgvTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnFind
        '
        Me.btnFind.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnFind.Location = New System.Drawing.Point(909, 17)
        Me.btnFind.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(90, 22)
        Me.btnFind.TabIndex = 25
        Me.btnFind.Text = "抽　出"
        Me.btnFind.UseVisualStyleBackColor = True
        '
        'btnUpdate
        '
        Me.btnUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnUpdate.Location = New System.Drawing.Point(816, 622)
        Me.btnUpdate.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(90, 30)
        Me.btnUpdate.TabIndex = 27
        Me.btnUpdate.Text = "アップロード"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnClose.Location = New System.Drawing.Point(909, 622)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 30)
        Me.btnClose.TabIndex = 28
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(603, 18)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.TabIndex = 43
        Me.Label2.Text = "対　象"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pgbUpcnt
        '
        Me.pgbUpcnt.Location = New System.Drawing.Point(12, 622)
        Me.pgbUpcnt.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.pgbUpcnt.Name = "pgbUpcnt"
        Me.pgbUpcnt.Size = New System.Drawing.Size(801, 30)
        Me.pgbUpcnt.TabIndex = 45
        '
        'chkReserv
        '
        Me.chkReserv.BackColor = System.Drawing.SystemColors.Control
        Me.chkReserv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkReserv.Location = New System.Drawing.Point(480, 18)
        Me.chkReserv.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.chkReserv.Name = "chkReserv"
        Me.chkReserv.Size = New System.Drawing.Size(120, 20)
        Me.chkReserv.TabIndex = 46
        Me.chkReserv.Text = "送信予約を入れる"
        Me.chkReserv.UseVisualStyleBackColor = False
        Me.chkReserv.Visible = False
        '
        'dgvTable
        '
        Me.dgvTable.AllowUserToAddRows = False
        Me.dgvTable.AllowUserToDeleteRows = False
        Me.dgvTable.AllowUserToResizeRows = False
        Me.dgvTable.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dgvTable.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvTable.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvTable.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvTable.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvTable.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvTable.EnableHeadersVisualStyles = False
        Me.dgvTable.Location = New System.Drawing.Point(12, 41)
        Me.dgvTable.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dgvTable.Name = "dgvTable"
        Me.dgvTable.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvTable.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvTable.RowTemplate.Height = 23
        Me.dgvTable.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvTable.Size = New System.Drawing.Size(987, 578)
        Me.dgvTable.TabIndex = 47
        '
        'cmbTable
        '
        Me.cmbTable.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbTable.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cmbTable.DescriptionAutoFit = False
        Me.cmbTable.DescriptionMember = "name"
        Me.cmbTable.DisabledBackColor = System.Drawing.Color.White
        Me.cmbTable.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbTable.DisplayMember = "name"
        Me.cmbTable.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbTable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTable.DropDownWidth = 1
        Me.cmbTable.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.cmbTable.Location = New System.Drawing.Point(706, 18)
        Me.cmbTable.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbTable.MaxDropDownItems = 30
        Me.cmbTable.Name = "cmbTable"
        Me.cmbTable.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbTable.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Next]})
        Me.cmbTable.ShowContextMenu = False
        Me.cmbTable.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbTable.Size = New System.Drawing.Size(200, 20)
        Me.cmbTable.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.cmbTable.TabIndex = 48
        Me.cmbTable.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.cmbTable.TextMargins = New GrapeCity.Win.Input.Margins(3, 1, 1, 1)
        Me.cmbTable.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbTable.Value = ""
        '
        'frmWebUpload
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.cmbTable)
        Me.Controls.Add(Me.dgvTable)
        Me.Controls.Add(Me.chkReserv)
        Me.Controls.Add(Me.pgbUpcnt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnFind)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnClose)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1024, 700)
        Me.Name = "frmWebUpload"
        Me.Text = "ＡＳＰアップロード"
        CType(Me.dgvTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pgbUpcnt As System.Windows.Forms.ProgressBar
    Friend WithEvents chkReserv As System.Windows.Forms.CheckBox
    Friend WithEvents dgvTable As System.Windows.Forms.DataGridView
    Friend WithEvents cmbTable As GrapeCity.Win.Input.Combo
End Class
