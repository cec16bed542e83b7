<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWebRemove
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWebRemove))
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnFind = New System.Windows.Forms.Button()
        Me.dgvYoyaku = New System.Windows.Forms.DataGridView()
        Me.bClear = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.m_kbn_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.jwnet_code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.jwnet_code_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.key_num = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.m_no = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kind_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.name_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.quant = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.un_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.co_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sh_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.m_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.t_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ss_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.h_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.j_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.h_tanto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.t_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.t_tanto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sj_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s_tanto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.No = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnSend = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmbKind = New GrapeCity.Win.Input.Combo()
        Me.dteTrans = New GrapeCity.Win.Input.Date()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.dgvYoyaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbKind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteTrans, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnClose.Location = New System.Drawing.Point(904, 12)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(95, 43)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnFind
        '
        Me.btnFind.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnFind.Location = New System.Drawing.Point(708, 12)
        Me.btnFind.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(95, 43)
        Me.btnFind.TabIndex = 0
        Me.btnFind.Text = "抽出"
        Me.btnFind.UseVisualStyleBackColor = True
        '
        'dgvYoyaku
        '
        Me.dgvYoyaku.AllowUserToAddRows = False
        Me.dgvYoyaku.AllowUserToDeleteRows = False
        Me.dgvYoyaku.AllowUserToResizeRows = False
        Me.dgvYoyaku.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvYoyaku.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvYoyaku.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvYoyaku.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvYoyaku.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.bClear, Me.m_kbn_name, Me.jwnet_code, Me.jwnet_code_name, Me.key_num, Me.m_no, Me.kind_name, Me.name_name, Me.quant, Me.un_name, Me.co_name, Me.sh_name, Me.m_date, Me.t_date, Me.s_date, Me.ss_date, Me.h_name, Me.j_name, Me.h_tanto, Me.t_name, Me.t_tanto, Me.s_name, Me.sj_name, Me.s_tanto, Me.No})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvYoyaku.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvYoyaku.EnableHeadersVisualStyles = False
        Me.dgvYoyaku.Location = New System.Drawing.Point(12, 58)
        Me.dgvYoyaku.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dgvYoyaku.Name = "dgvYoyaku"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvYoyaku.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvYoyaku.RowTemplate.Height = 23
        Me.dgvYoyaku.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvYoyaku.Size = New System.Drawing.Size(987, 594)
        Me.dgvYoyaku.TabIndex = 3
        '
        'bClear
        '
        Me.bClear.HeaderText = "取消"
        Me.bClear.Name = "bClear"
        Me.bClear.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.bClear.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.bClear.Visible = False
        Me.bClear.Width = 38
        '
        'm_kbn_name
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.m_kbn_name.DefaultCellStyle = DataGridViewCellStyle4
        Me.m_kbn_name.HeaderText = "マニ区分"
        Me.m_kbn_name.Name = "m_kbn_name"
        Me.m_kbn_name.Width = 76
        '
        'jwnet_code
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.jwnet_code.DefaultCellStyle = DataGridViewCellStyle5
        Me.jwnet_code.HeaderText = "機能番号"
        Me.jwnet_code.Name = "jwnet_code"
        Me.jwnet_code.Width = 76
        '
        'jwnet_code_name
        '
        Me.jwnet_code_name.HeaderText = "機能"
        Me.jwnet_code_name.Name = "jwnet_code_name"
        Me.jwnet_code_name.Width = 114
        '
        'key_num
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.key_num.DefaultCellStyle = DataGridViewCellStyle6
        Me.key_num.HeaderText = "登録番号"
        Me.key_num.Name = "key_num"
        Me.key_num.Width = 76
        '
        'm_no
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.m_no.DefaultCellStyle = DataGridViewCellStyle7
        Me.m_no.HeaderText = "マニフェスト番号"
        Me.m_no.Name = "m_no"
        Me.m_no.Width = 114
        '
        'kind_name
        '
        Me.kind_name.HeaderText = "種類"
        Me.kind_name.Name = "kind_name"
        Me.kind_name.Width = 190
        '
        'name_name
        '
        Me.name_name.HeaderText = "名称"
        Me.name_name.Name = "name_name"
        Me.name_name.Width = 190
        '
        'quant
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.quant.DefaultCellStyle = DataGridViewCellStyle8
        Me.quant.HeaderText = "数量"
        Me.quant.Name = "quant"
        Me.quant.Width = 74
        '
        'un_name
        '
        Me.un_name.HeaderText = "単位"
        Me.un_name.Name = "un_name"
        Me.un_name.Width = 74
        '
        'co_name
        '
        Me.co_name.HeaderText = "処理区分"
        Me.co_name.Name = "co_name"
        Me.co_name.Width = 74
        '
        'sh_name
        '
        Me.sh_name.HeaderText = "処分方法"
        Me.sh_name.Name = "sh_name"
        Me.sh_name.Width = 152
        '
        'm_date
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.m_date.DefaultCellStyle = DataGridViewCellStyle9
        Me.m_date.HeaderText = "引渡日"
        Me.m_date.Name = "m_date"
        Me.m_date.Width = 74
        '
        't_date
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.t_date.DefaultCellStyle = DataGridViewCellStyle10
        Me.t_date.HeaderText = "運搬日"
        Me.t_date.Name = "t_date"
        Me.t_date.Width = 74
        '
        's_date
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.s_date.DefaultCellStyle = DataGridViewCellStyle11
        Me.s_date.HeaderText = "処分日"
        Me.s_date.Name = "s_date"
        Me.s_date.Width = 74
        '
        'ss_date
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ss_date.DefaultCellStyle = DataGridViewCellStyle12
        Me.ss_date.HeaderText = "最終日"
        Me.ss_date.Name = "ss_date"
        Me.ss_date.Width = 74
        '
        'h_name
        '
        Me.h_name.HeaderText = "排出者"
        Me.h_name.Name = "h_name"
        Me.h_name.Width = 380
        '
        'j_name
        '
        Me.j_name.HeaderText = "事業場"
        Me.j_name.Name = "j_name"
        Me.j_name.Width = 380
        '
        'h_tanto
        '
        Me.h_tanto.HeaderText = "引渡担当者"
        Me.h_tanto.Name = "h_tanto"
        Me.h_tanto.Width = 114
        '
        't_name
        '
        Me.t_name.HeaderText = "運搬者"
        Me.t_name.Name = "t_name"
        Me.t_name.Width = 228
        '
        't_tanto
        '
        Me.t_tanto.HeaderText = "運搬担当者"
        Me.t_tanto.Name = "t_tanto"
        Me.t_tanto.Width = 114
        '
        's_name
        '
        Me.s_name.HeaderText = "処分者"
        Me.s_name.Name = "s_name"
        Me.s_name.Width = 228
        '
        'sj_name
        '
        Me.sj_name.HeaderText = "処分場"
        Me.sj_name.Name = "sj_name"
        Me.sj_name.Width = 228
        '
        's_tanto
        '
        Me.s_tanto.HeaderText = "処分担当者"
        Me.s_tanto.Name = "s_tanto"
        Me.s_tanto.Width = 114
        '
        'No
        '
        Me.No.HeaderText = "No"
        Me.No.Name = "No"
        Me.No.Visible = False
        '
        'btnSend
        '
        Me.btnSend.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnSend.Location = New System.Drawing.Point(806, 12)
        Me.btnSend.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(95, 43)
        Me.btnSend.TabIndex = 1
        Me.btnSend.Text = "取消し"
        Me.btnSend.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(452, 12)
        Me.Label6.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 20)
        Me.Label6.TabIndex = 105
        Me.Label6.Text = "種別"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.Visible = False
        '
        'cmbKind
        '
        Me.cmbKind.AutoSelect = True
        Me.cmbKind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbKind.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Single]
        Me.cmbKind.DescriptionAutoFit = False
        Me.cmbKind.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.cmbKind.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbKind.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbKind.DropDownShadow = True
        Me.cmbKind.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKind.DropDownWidth = 150
        Me.cmbKind.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKind.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbKind.IntegralHeight = False
        Me.cmbKind.ItemHeight = 18
        Me.cmbKind.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "送信予約", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "送信済み", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "送信エラー", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "運搬未入力", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, False), New GrapeCity.Win.Input.ComboItem(0, Nothing, "処分未入力", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, False), New GrapeCity.Win.Input.ComboItem(0, Nothing, "マニ未送信", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, False), New GrapeCity.Win.Input.ComboItem(0, Nothing, "最終未送信", Nothing, "7", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, False)})
        Me.cmbKind.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.Standard
        Me.cmbKind.Location = New System.Drawing.Point(555, 12)
        Me.cmbKind.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbKind.MaxDropDownItems = 20
        Me.cmbKind.Name = "cmbKind"
        Me.cmbKind.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbKind.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNext})
        Me.cmbKind.ShowContextMenu = False
        Me.cmbKind.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbKind.Size = New System.Drawing.Size(150, 20)
        Me.cmbKind.TabIndex = 104
        Me.cmbKind.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbKind.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbKind.Value = ""
        Me.cmbKind.Visible = False
        '
        'dteTrans
        '
        Me.dteTrans.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteTrans.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Single]
        Me.dteTrans.CursorPosition = GrapeCity.Win.Input.DateCursorPosition.DayText
        Me.dteTrans.DisabledForeColor = System.Drawing.Color.Black
        Me.dteTrans.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteTrans.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.dteTrans.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteTrans.DropDownCalendar.HeaderFormat = "ggg ee年 MM月"
        Me.dteTrans.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteTrans.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteTrans.DropDownCalendar.UseHeaderFormat = True
        Me.dteTrans.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dteTrans.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteTrans.Location = New System.Drawing.Point(555, 35)
        Me.dteTrans.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dteTrans.MaxDate = New GrapeCity.Win.Input.DateTimeEx(New Date(9999, 1, 1, 0, 0, 0, 0))
        Me.dteTrans.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1900, 1, 1, 0, 0, 0, 0))
        Me.dteTrans.Name = "dteTrans"
        Me.dteTrans.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNext})
        Me.dteTrans.ShowContextMenu = False
        Me.dteTrans.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteTrans.Size = New System.Drawing.Size(150, 20)
        Me.dteTrans.TabIndex = 106
        Me.dteTrans.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.dteTrans.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.dteTrans.Value = Nothing
        Me.dteTrans.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(452, 35)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.TabIndex = 107
        Me.Label1.Text = "日付"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        'frmWebRemove
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dteTrans)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cmbKind)
        Me.Controls.Add(Me.btnSend)
        Me.Controls.Add(Me.dgvYoyaku)
        Me.Controls.Add(Me.btnFind)
        Me.Controls.Add(Me.btnClose)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1024, 700)
        Me.Name = "frmWebRemove"
        Me.Text = "ＡＳＰ送信予約一括取消し"
        CType(Me.dgvYoyaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbKind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteTrans, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents dgvYoyaku As System.Windows.Forms.DataGridView
    Friend WithEvents btnSend As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbKind As GrapeCity.Win.Input.Combo
    Friend WithEvents bClear As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents m_kbn_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents jwnet_code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents jwnet_code_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents key_num As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m_no As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kind_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents name_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents quant As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents un_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents co_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sh_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents t_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ss_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents h_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents j_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents h_tanto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents t_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents t_tanto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sj_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s_tanto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents No As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dteTrans As GrapeCity.Win.Input.Date
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
