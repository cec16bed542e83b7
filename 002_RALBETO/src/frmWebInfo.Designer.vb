<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWebInfo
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWebInfo))
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnUpdate = New System.Windows.Forms.Button
        Me.dgvInfo = New System.Windows.Forms.DataGridView
        Me.auto_num = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.info_date = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.information = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.web_adr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ralbeto_id = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.web_kbn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.memo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.u_date = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.u_tanto = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.edtAddress = New GrapeCity.Win.Input.Edit
        Me.edtInfo = New GrapeCity.Win.Input.Edit
        Me.dteInfo = New GrapeCity.Win.Input.Date
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnInsert = New System.Windows.Forms.Button
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnClose.Location = New System.Drawing.Point(685, 2)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 30)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnUpdate
        '
        Me.btnUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnUpdate.Location = New System.Drawing.Point(592, 2)
        Me.btnUpdate.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(90, 30)
        Me.btnUpdate.TabIndex = 5
        Me.btnUpdate.Text = "登録"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'dgvInfo
        '
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.AllowUserToDeleteRows = False
        Me.dgvInfo.AllowUserToResizeColumns = False
        Me.dgvInfo.AllowUserToResizeRows = False
        Me.dgvInfo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvInfo.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvInfo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvInfo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvInfo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.auto_num, Me.info_date, Me.information, Me.web_adr, Me.ralbeto_id, Me.web_kbn, Me.memo, Me.u_date, Me.u_tanto})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvInfo.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvInfo.EnableHeadersVisualStyles = False
        Me.dgvInfo.Location = New System.Drawing.Point(12, 81)
        Me.dgvInfo.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dgvInfo.MultiSelect = False
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvInfo.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvInfo.RowHeadersVisible = False
        Me.dgvInfo.RowTemplate.Height = 23
        Me.dgvInfo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvInfo.Size = New System.Drawing.Size(763, 471)
        Me.dgvInfo.TabIndex = 7
        '
        'auto_num
        '
        Me.auto_num.HeaderText = "auto_num"
        Me.auto_num.Name = "auto_num"
        Me.auto_num.ReadOnly = True
        Me.auto_num.Visible = False
        Me.auto_num.Width = 76
        '
        'info_date
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Format = "yyyy/MM/dd"
        Me.info_date.DefaultCellStyle = DataGridViewCellStyle4
        Me.info_date.HeaderText = "お知らせ日"
        Me.info_date.Name = "info_date"
        Me.info_date.ReadOnly = True
        Me.info_date.Width = 76
        '
        'information
        '
        Me.information.HeaderText = "お知らせ内容"
        Me.information.Name = "information"
        Me.information.ReadOnly = True
        Me.information.Width = 460
        '
        'web_adr
        '
        Me.web_adr.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.web_adr.HeaderText = "ＷＥＢページ"
        Me.web_adr.Name = "web_adr"
        Me.web_adr.ReadOnly = True
        '
        'ralbeto_id
        '
        Me.ralbeto_id.HeaderText = "ralbeto_id"
        Me.ralbeto_id.Name = "ralbeto_id"
        Me.ralbeto_id.ReadOnly = True
        Me.ralbeto_id.Visible = False
        Me.ralbeto_id.Width = 63
        '
        'web_kbn
        '
        Me.web_kbn.HeaderText = "web_kbn"
        Me.web_kbn.Name = "web_kbn"
        Me.web_kbn.ReadOnly = True
        Me.web_kbn.Visible = False
        Me.web_kbn.Width = 71
        '
        'memo
        '
        Me.memo.HeaderText = "memo"
        Me.memo.Name = "memo"
        Me.memo.ReadOnly = True
        Me.memo.Visible = False
        Me.memo.Width = 59
        '
        'u_date
        '
        Me.u_date.HeaderText = "u_date"
        Me.u_date.Name = "u_date"
        Me.u_date.ReadOnly = True
        Me.u_date.Visible = False
        Me.u_date.Width = 61
        '
        'u_tanto
        '
        Me.u_tanto.HeaderText = "u_tanto"
        Me.u_tanto.Name = "u_tanto"
        Me.u_tanto.ReadOnly = True
        Me.u_tanto.Visible = False
        Me.u_tanto.Width = 65
        '
        'edtAddress
        '
        Me.edtAddress.AutoConvert = False
        Me.edtAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.edtAddress.DisabledBackColor = System.Drawing.Color.White
        Me.edtAddress.DisabledForeColor = System.Drawing.Color.Black
        Me.edtAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.edtAddress.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.edtAddress.LengthAsByte = True
        Me.edtAddress.Location = New System.Drawing.Point(115, 58)
        Me.edtAddress.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.edtAddress.MaxLength = 128
        Me.edtAddress.Name = "edtAddress"
        Me.edtAddress.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.edtAddress.ShowContextMenu = False
        Me.edtAddress.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.edtAddress.Size = New System.Drawing.Size(660, 20)
        Me.edtAddress.TabIndex = 2
        Me.edtAddress.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.edtAddress.TextMargins = New GrapeCity.Win.Input.Margins(5, 1, 1, 1)
        Me.edtAddress.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'edtInfo
        '
        Me.edtInfo.AutoConvert = False
        Me.edtInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.edtInfo.DisabledBackColor = System.Drawing.Color.White
        Me.edtInfo.DisabledForeColor = System.Drawing.Color.Black
        Me.edtInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.edtInfo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.edtInfo.LengthAsByte = True
        Me.edtInfo.Location = New System.Drawing.Point(115, 35)
        Me.edtInfo.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.edtInfo.MaxLength = 58
        Me.edtInfo.Name = "edtInfo"
        Me.edtInfo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.edtInfo.ShowContextMenu = False
        Me.edtInfo.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.edtInfo.Size = New System.Drawing.Size(660, 20)
        Me.edtInfo.TabIndex = 1
        Me.edtInfo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.edtInfo.TextMargins = New GrapeCity.Win.Input.Margins(5, 1, 1, 1)
        Me.edtInfo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'dteInfo
        '
        Me.dteInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteInfo.ControlEffect = GrapeCity.Win.Input.ControlEffect.Shadow
        Me.dteInfo.CursorPosition = GrapeCity.Win.Input.DateCursorPosition.[End]
        Me.dteInfo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.dteInfo.DisabledForeColor = System.Drawing.Color.Black
        Me.dteInfo.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("yyyy/MM/dd", "", "")
        Me.dteInfo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Focused, System.Windows.Forms.FlatStyle.System)
        Me.dteInfo.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteInfo.DropDownCalendar.HeaderFormat = "yyy年 M月"
        Me.dteInfo.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteInfo.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteInfo.DropDownCalendar.UseHeaderFormat = True
        Me.dteInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.dteInfo.Format = New GrapeCity.Win.Input.DateFormat("yyyy/MM/dd", "", "")
        Me.dteInfo.Location = New System.Drawing.Point(115, 12)
        Me.dteInfo.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dteInfo.MaxDate = New GrapeCity.Win.Input.DateTimeEx(New Date(9999, 1, 1, 0, 0, 0, 0))
        Me.dteInfo.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1900, 1, 1, 0, 0, 0, 0))
        Me.dteInfo.Name = "dteInfo"
        Me.dteInfo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.dteInfo.ShowContextMenu = False
        Me.dteInfo.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteInfo.Size = New System.Drawing.Size(95, 20)
        Me.dteInfo.TabIndex = 0
        Me.dteInfo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.dteInfo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.dteInfo.Value = Nothing
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(12, 12)
        Me.Label13.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 20)
        Me.Label13.TabIndex = 68
        Me.Label13.Text = "お知らせ日"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(12, 34)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.TabIndex = 69
        Me.Label1.Text = "お知らせ内容"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(12, 57)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.TabIndex = 70
        Me.Label2.Text = "ＷＥＢアドレス"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDelete
        '
        Me.btnDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnDelete.Location = New System.Drawing.Point(499, 2)
        Me.btnDelete.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(90, 30)
        Me.btnDelete.TabIndex = 4
        Me.btnDelete.Text = "削除"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnInsert
        '
        Me.btnInsert.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnInsert.Location = New System.Drawing.Point(406, 2)
        Me.btnInsert.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(90, 30)
        Me.btnInsert.TabIndex = 3
        Me.btnInsert.Text = "追加"
        Me.btnInsert.UseVisualStyleBackColor = True
        '
        'frmWebInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.btnInsert)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.dteInfo)
        Me.Controls.Add(Me.edtInfo)
        Me.Controls.Add(Me.edtAddress)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnUpdate)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "frmWebInfo"
        Me.Text = "ＡＳＰお知らせ"
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents edtAddress As GrapeCity.Win.Input.Edit
    Friend WithEvents edtInfo As GrapeCity.Win.Input.Edit
    Friend WithEvents dteInfo As GrapeCity.Win.Input.Date
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents auto_num As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents info_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents information As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents web_adr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ralbeto_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents web_kbn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents memo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents u_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents u_tanto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnInsert As System.Windows.Forms.Button
End Class
