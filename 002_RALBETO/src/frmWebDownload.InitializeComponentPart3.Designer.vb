Partial Class frmWebDownload
    Inherits System.Windows.Forms.Form

    '''<summary>
    '''Windows フォーム デザイナーのサポートに必要なメソッドです。
    '''</summary>
    '''<remarks>
    '''コード エディタを使用して変更しないでください。
    '''</remarks>
    <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponentPart3()
        Dim dataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'web_KeyNumR06
        '
        Me.web_KeyNumR06.HeaderText = "WEB_登録番号"
        Me.web_KeyNumR06.Name = "web_KeyNumR06"
        Me.web_KeyNumR06.ReadOnly = True
        Me.web_KeyNumR06.Visible = False
        Me.web_KeyNumR06.Width = 113
        '
        'web_MnoR06
        '
        Me.web_MnoR06.HeaderText = "WEB_電子番号"
        Me.web_MnoR06.Name = "web_MnoR06"
        Me.web_MnoR06.ReadOnly = True
        Me.web_MnoR06.Visible = False
        Me.web_MnoR06.Width = 113
        '
        'dt_AutoNumR06
        '
        Me.dt_AutoNumR06.HeaderText = "DT_登録番号"
        Me.dt_AutoNumR06.Name = "dt_AutoNumR06"
        Me.dt_AutoNumR06.ReadOnly = True
        Me.dt_AutoNumR06.Visible = False
        Me.dt_AutoNumR06.Width = 102
        '
        'dgvManiR08
        '
        Me.dgvManiR08.AllowUserToAddRows = False
        Me.dgvManiR08.AllowUserToDeleteRows = False
        Me.dgvManiR08.AllowUserToResizeRows = False
        Me.dgvManiR08.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvManiR08.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        dataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        dataGridViewCellStyle3.BackColor = System.Drawing.Color.MidnightBlue
        dataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        dataGridViewCellStyle3.ForeColor = System.Drawing.Color.White
        dataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.LightBlue
        dataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        dataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvManiR08.ColumnHeadersDefaultCellStyle = dataGridViewCellStyle3
        Me.dgvManiR08.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvManiR08.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LayoutNoR08, Me.KinouNoR08, Me.DenshiKbnR08, Me.Mno1R08, Me.Mno2R08, Me.RenNumR08, Me.MdateR08, Me.SdateR08, Me.HnameR08, Me.JnameR08, Me.KindNameR08, Me.QuantR08, Me.UnCodeR08, Me.ErrCntR08, Me.web_KeyNumR08, Me.web_MnoR08, Me.dt_AutoNumR08})
        dataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        dataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        dataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        dataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        dataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.LightBlue
        dataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        dataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvManiR08.DefaultCellStyle = dataGridViewCellStyle4
        Me.dgvManiR08.EnableHeadersVisualStyles = False
        Me.dgvManiR08.Location = New System.Drawing.Point(695, 172)
        Me.dgvManiR08.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dgvManiR08.Name = "dgvManiR08"
        Me.dgvManiR08.ReadOnly = True
        dataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        dataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        dataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        dataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        dataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.LightBlue
        dataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        dataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvManiR08.RowHeadersDefaultCellStyle = dataGridViewCellStyle5
        Me.dgvManiR08.RowTemplate.Height = 23
        Me.dgvManiR08.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvManiR08.Size = New System.Drawing.Size(30, 30)
        Me.dgvManiR08.TabIndex = 24
        '
        'LayoutNoR08
        '
        Me.LayoutNoR08.HeaderText = "レイアウト番号"
        Me.LayoutNoR08.Name = "LayoutNoR08"
        Me.LayoutNoR08.ReadOnly = True
        Me.LayoutNoR08.Visible = False
        Me.LayoutNoR08.Width = 99
        '
        'KinouNoR08
        '
        Me.KinouNoR08.HeaderText = "機能番号"
        Me.KinouNoR08.Name = "KinouNoR08"
        Me.KinouNoR08.ReadOnly = True
        Me.KinouNoR08.Visible = False
        Me.KinouNoR08.Width = 79
        '
        'DenshiKbnR08
        '
        Me.DenshiKbnR08.HeaderText = "電子区分"
        Me.DenshiKbnR08.Name = "DenshiKbnR08"
        Me.DenshiKbnR08.ReadOnly = True
        Me.DenshiKbnR08.Width = 79
        '
        'Mno1R08
        '
        Me.Mno1R08.HeaderText = "マニ番号"
        Me.Mno1R08.Name = "Mno1R08"
        Me.Mno1R08.ReadOnly = True
        Me.Mno1R08.Width = 73
        '
        'Mno2R08
        '
        Me.Mno2R08.HeaderText = "交付番号"
        Me.Mno2R08.Name = "Mno2R08"
        Me.Mno2R08.ReadOnly = True
        Me.Mno2R08.Width = 79
        '
        'RenNumR08
        '
        Me.RenNumR08.HeaderText = "連絡番号"
        Me.RenNumR08.Name = "RenNumR08"
        Me.RenNumR08.ReadOnly = True
        Me.RenNumR08.Width = 79
        '
        'MdateR08
        '
        Me.MdateR08.HeaderText = "交付日"
        Me.MdateR08.Name = "MdateR08"
        Me.MdateR08.ReadOnly = True
        Me.MdateR08.Width = 67
        '
        'SdateR08
        '
        Me.SdateR08.HeaderText = "処分日"
        Me.SdateR08.Name = "SdateR08"
        Me.SdateR08.ReadOnly = True
        Me.SdateR08.Width = 67
        '
        'HnameR08
        '
        Me.HnameR08.HeaderText = "排出者"
        Me.HnameR08.Name = "HnameR08"
        Me.HnameR08.ReadOnly = True
        Me.HnameR08.Width = 67
        '
        'JnameR08
        '
        Me.JnameR08.HeaderText = "排出場名"
        Me.JnameR08.Name = "JnameR08"
        Me.JnameR08.ReadOnly = True
        Me.JnameR08.Width = 79
        '
        'KindNameR08
        '
        Me.KindNameR08.HeaderText = "種類名"
        Me.KindNameR08.Name = "KindNameR08"
        Me.KindNameR08.ReadOnly = True
        Me.KindNameR08.Width = 67
        '
        'QuantR08
        '
        Me.QuantR08.HeaderText = "数量"
        Me.QuantR08.Name = "QuantR08"
        Me.QuantR08.ReadOnly = True
        Me.QuantR08.Width = 55
        '
        'UnCodeR08
        '
        Me.UnCodeR08.HeaderText = "単位コード"
        Me.UnCodeR08.Name = "UnCodeR08"
        Me.UnCodeR08.ReadOnly = True
        Me.UnCodeR08.Width = 82
        '
        'ErrCntR08
        '
        Me.ErrCntR08.HeaderText = "エラー件数"
        Me.ErrCntR08.Name = "ErrCntR08"
        Me.ErrCntR08.ReadOnly = True
        Me.ErrCntR08.Visible = False
        Me.ErrCntR08.Width = 82
        '
        'web_KeyNumR08
        '
        Me.web_KeyNumR08.HeaderText = "WEB_登録番号"
        Me.web_KeyNumR08.Name = "web_KeyNumR08"
        Me.web_KeyNumR08.ReadOnly = True
        Me.web_KeyNumR08.Visible = False
        Me.web_KeyNumR08.Width = 113
        '
        'web_MnoR08
        '
        Me.web_MnoR08.HeaderText = "WEB_電子番号"
        Me.web_MnoR08.Name = "web_MnoR08"
        Me.web_MnoR08.ReadOnly = True
        Me.web_MnoR08.Visible = False
        Me.web_MnoR08.Width = 113
        '
        'dt_AutoNumR08
        '
        Me.dt_AutoNumR08.HeaderText = "DT_登録番号"
        Me.dt_AutoNumR08.Name = "dt_AutoNumR08"
        Me.dt_AutoNumR08.ReadOnly = True
        Me.dt_AutoNumR08.Visible = False
        Me.dt_AutoNumR08.Width = 102
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.edtEdiName)
        Me.GroupBox1.Controls.Add(Me.cmbEdiCode)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(984, 41)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "加入条件"
        '
        'edtEdiName
        '
        Me.edtEdiName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.edtEdiName.ControlEffect = GrapeCity.Win.Input.ControlEffect.FadeIn
        Me.edtEdiName.DisabledBackColor = System.Drawing.Color.White
        Me.edtEdiName.DisabledForeColor = System.Drawing.Color.Black
        Me.edtEdiName.Enabled = False
        Me.edtEdiName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.edtEdiName.Location = New System.Drawing.Point(262, 16)
        Me.edtEdiName.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.edtEdiName.Name = "edtEdiName"
        Me.edtEdiName.ShowContextMenu = False
        Me.edtEdiName.SingleBorderColor = System.Drawing.Color.DarkGray
        Me.edtEdiName.Size = New System.Drawing.Size(370, 20)
        Me.edtEdiName.TabIndex = 1
        Me.edtEdiName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Default
        Me.edtEdiName.TextMargins = New GrapeCity.Win.Input.Margins(5, 1, 1, 1)
        Me.edtEdiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'cmbEdiCode
        '
        Me.cmbEdiCode.AutoSelect = True
        Me.cmbEdiCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbEdiCode.ControlEffect = GrapeCity.Win.Input.ControlEffect.FadeIn
        Me.cmbEdiCode.DescriptionAutoFit = False
        Me.cmbEdiCode.DescriptionWidth = 370
        Me.cmbEdiCode.DisabledBackColor = System.Drawing.Color.White
        Me.cmbEdiCode.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbEdiCode.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbEdiCode.DropDownShadow = True
        Me.cmbEdiCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEdiCode.DropDownWidth = 523
        Me.cmbEdiCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbEdiCode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbEdiCode.IntegralHeight = False
        Me.cmbEdiCode.ItemHeight = 18
        Me.cmbEdiCode.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.MultiColumn
        Me.cmbEdiCode.Location = New System.Drawing.Point(109, 16)
        Me.cmbEdiCode.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbEdiCode.MaxDropDownItems = 20
        Me.cmbEdiCode.Name = "cmbEdiCode"
        Me.cmbEdiCode.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbEdiCode.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbEdiCode.ShowContextMenu = False
        Me.cmbEdiCode.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbEdiCode.Size = New System.Drawing.Size(150, 20)
        Me.cmbEdiCode.TabIndex = 0
        Me.cmbEdiCode.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.cmbEdiCode.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.cmbEdiCode.Value = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "加入者名"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkValuables
        '
        Me.chkValuables.Location = New System.Drawing.Point(394, 172)
        Me.chkValuables.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.chkValuables.Name = "chkValuables"
        Me.chkValuables.Size = New System.Drawing.Size(175, 20)
        Me.chkValuables.TabIndex = 47
        Me.chkValuables.Text = "マニフェスト詳細から減算しない"
        Me.chkValuables.UseVisualStyleBackColor = True
        '
        'chkTodate
        '
        Me.chkTodate.Location = New System.Drawing.Point(780, 87)
        Me.chkTodate.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.chkTodate.Name = "chkTodate"
        Me.chkTodate.Size = New System.Drawing.Size(150, 20)
        Me.chkTodate.TabIndex = 7
        Me.chkTodate.Text = "本日取込み済み除く"
        Me.chkTodate.UseVisualStyleBackColor = True
        Me.chkTodate.Visible = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(677, 87)
        Me.Label8.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 20)
        Me.Label8.TabIndex = 56
        Me.Label8.Text = "取込み済み"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label8.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(6, 18)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.TabIndex = 43
        Me.Label2.Text = "検索区分"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rbnMdate
        '
        Me.rbnMdate.Checked = True
        Me.rbnMdate.Location = New System.Drawing.Point(109, 18)
        Me.rbnMdate.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.rbnMdate.Name = "rbnMdate"
        Me.rbnMdate.Size = New System.Drawing.Size(101, 20)
        Me.rbnMdate.TabIndex = 0
        Me.rbnMdate.TabStop = True
        Me.rbnMdate.Text = "抽出日で取得"
        Me.rbnMdate.UseVisualStyleBackColor = True
        '
        'rbnMno
        '
        Me.rbnMno.Location = New System.Drawing.Point(213, 18)
        Me.rbnMno.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.rbnMno.Name = "rbnMno"
        Me.rbnMno.Size = New System.Drawing.Size(101, 20)
        Me.rbnMno.TabIndex = 1
        Me.rbnMno.Text = "マニ番号範囲"
        Me.rbnMno.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.rbnNumber)
        Me.GroupBox2.Controls.Add(Me.edtMnos)
        Me.GroupBox2.Controls.Add(Me.btnRadial)
        Me.GroupBox2.Controls.Add(Me.cmbAutoSh)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.btnQuery)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.cmbUpdate)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.chkTodate)
        Me.GroupBox2.Controls.Add(Me.numMnoe)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.numMnos)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.cmbFindItem)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.dteMdatee)
        Me.GroupBox2.Controls.Add(Me.dteMdates)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.rbnMdate)
        Me.GroupBox2.Controls.Add(Me.rbnMno)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 51)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(984, 115)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "データダウンロード条件"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Cyan
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(779, 41)
        Me.Label17.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 20)
        Me.Label17.TabIndex = 84
        Me.Label17.Text = "欠損　取込可"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label17.Visible = False
        '
        'rbnNumber
        '
        Me.rbnNumber.Location = New System.Drawing.Point(317, 17)
        Me.rbnNumber.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.rbnNumber.Name = "rbnNumber"
        Me.rbnNumber.Size = New System.Drawing.Size(101, 20)
        Me.rbnNumber.TabIndex = 83
        Me.rbnNumber.Text = "マニ番号指定"
        Me.rbnNumber.UseVisualStyleBackColor = True
        '
        'edtMnos
        '
        Me.edtMnos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edtMnos.AutoConvert = False
        Me.edtMnos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.edtMnos.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.edtMnos.DisabledForeColor = System.Drawing.Color.Black
        Me.edtMnos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.edtMnos.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.edtMnos.LengthAsByte = True
        Me.edtMnos.Location = New System.Drawing.Point(109, 87)
        Me.edtMnos.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.edtMnos.MaxLength = 200
        Me.edtMnos.Name = "edtMnos"
        Me.edtMnos.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.edtMnos.ShowContextMenu = False
        Me.edtMnos.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.edtMnos.Size = New System.Drawing.Size(565, 20)
        Me.edtMnos.TabIndex = 82
        Me.edtMnos.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Default
        Me.edtMnos.TextMargins = New GrapeCity.Win.Input.Margins(5, 1, 1, 1)
        Me.edtMnos.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'btnRadial
        '
        Me.btnRadial.Location = New System.Drawing.Point(891, 51)
        Me.btnRadial.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnRadial.Name = "btnRadial"
        Me.btnRadial.Size = New System.Drawing.Size(90, 30)
        Me.btnRadial.TabIndex = 50
        Me.btnRadial.Text = "放射性物質"
        Me.btnRadial.UseVisualStyleBackColor = True
        Me.btnRadial.Visible = False
        '
        'cmbAutoSh
        '
        Me.cmbAutoSh.AutoSelect = True
        Me.cmbAutoSh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbAutoSh.ControlEffect = GrapeCity.Win.Input.ControlEffect.FadeIn
        Me.cmbAutoSh.DescriptionAutoFit = False
        Me.cmbAutoSh.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.cmbAutoSh.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbAutoSh.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbAutoSh.DropDownShadow = True
        Me.cmbAutoSh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAutoSh.DropDownWidth = 150
        Me.cmbAutoSh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbAutoSh.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbAutoSh.IntegralHeight = False
        Me.cmbAutoSh.ItemHeight = 18
        Me.cmbAutoSh.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "未入力判定　名称", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "未入力時判定　処分場", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cmbAutoSh.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.MultiColumn
        Me.cmbAutoSh.Location = New System.Drawing.Point(524, 18)
        Me.cmbAutoSh.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbAutoSh.MaxDropDownItems = 20
        Me.cmbAutoSh.Name = "cmbAutoSh"
        Me.cmbAutoSh.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbAutoSh.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbAutoSh.ShowContextMenu = False
        Me.cmbAutoSh.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbAutoSh.Size = New System.Drawing.Size(150, 20)
        Me.cmbAutoSh.TabIndex = 64
        Me.cmbAutoSh.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.cmbAutoSh.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.cmbAutoSh.Value = ""
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(6, 87)
        Me.Label16.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 20)
        Me.Label16.TabIndex = 81
        Me.Label16.Text = "マニ番号指定"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnQuery
        '
        Me.btnQuery.Location = New System.Drawing.Point(891, 18)
        Me.btnQuery.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnQuery.Name = "btnQuery"
        Me.btnQuery.Size = New System.Drawing.Size(90, 30)
        Me.btnQuery.TabIndex = 49
        Me.btnQuery.Text = "照会"
        Me.btnQuery.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(421, 64)
        Me.Label15.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 20)
        Me.Label15.TabIndex = 63
        Me.Label15.Text = "登録区分"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label15.Visible = False
        '
        'cmbUpdate
        '
        Me.cmbUpdate.AutoSelect = True
        Me.cmbUpdate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbUpdate.ControlEffect = GrapeCity.Win.Input.ControlEffect.FadeIn
        Me.cmbUpdate.DescriptionAutoFit = False
        Me.cmbUpdate.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.cmbUpdate.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbUpdate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbUpdate.DropDownShadow = True
        Me.cmbUpdate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUpdate.DropDownWidth = 150
        Me.cmbUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbUpdate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbUpdate.IntegralHeight = False
        Me.cmbUpdate.ItemHeight = 18
        Me.cmbUpdate.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "本登録", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "予約登録", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cmbUpdate.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.MultiColumn
        Me.cmbUpdate.Location = New System.Drawing.Point(524, 64)
        Me.cmbUpdate.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbUpdate.MaxDropDownItems = 20
        Me.cmbUpdate.Name = "cmbUpdate"
        Me.cmbUpdate.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbUpdate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbUpdate.ShowContextMenu = False
        Me.cmbUpdate.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbUpdate.Size = New System.Drawing.Size(150, 20)
        Me.cmbUpdate.TabIndex = 62
        Me.cmbUpdate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.cmbUpdate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.cmbUpdate.Value = ""
        Me.cmbUpdate.Visible = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Blue
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(677, 41)
        Me.Label14.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 20)
        Me.Label14.TabIndex = 61
        Me.Label14.Text = "欠損　取込可"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label14.Visible = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Gold
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(780, 18)
        Me.Label13.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 20)
        Me.Label13.TabIndex = 60
        Me.Label13.Text = "欠損　取込不可"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label13.Visible = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(421, 18)
        Me.Label11.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 20)
        Me.Label11.TabIndex = 58
        Me.Label11.Text = "処分方法"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Red
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(677, 18)
        Me.Label12.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 20)
        Me.Label12.TabIndex = 59
        Me.Label12.Text = "欠損　取込不可"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label12.Visible = False
        '
        'numMnoe
        '
        Me.numMnoe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.numMnoe.ControlEffect = GrapeCity.Win.Input.ControlEffect.FadeIn
        Me.numMnoe.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.numMnoe.DisabledForeColor = System.Drawing.Color.Black
        Me.numMnoe.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###########", "", "", "-", "", "", "")
        Me.numMnoe.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, True, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.numMnoe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numMnoe.Format = New GrapeCity.Win.Input.NumberFormat("###########", "", "", "-", "", "", "")
        Me.numMnoe.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.numMnoe.Location = New System.Drawing.Point(262, 64)
        Me.numMnoe.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.numMnoe.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.numMnoe.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numMnoe.Name = "numMnoe"
        Me.numMnoe.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.numMnoe.ShowContextMenu = False
        Me.numMnoe.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.numMnoe.Size = New System.Drawing.Size(120, 20)
        Me.numMnoe.TabIndex = 6
        Me.numMnoe.TabStop = False
        Me.numMnoe.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.numMnoe.TextMargins = New GrapeCity.Win.Input.Margins(1, 10, 1, 1)
        Me.numMnoe.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.numMnoe.Value = Nothing
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(232, 64)
        Me.Label7.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(27, 20)
        Me.Label7.TabIndex = 54
        Me.Label7.Text = "～"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'numMnos
        '
        Me.numMnos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.numMnos.ControlEffect = GrapeCity.Win.Input.ControlEffect.FadeIn
        Me.numMnos.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.numMnos.DisabledForeColor = System.Drawing.Color.Black
        Me.numMnos.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###########", "", "", "-", "", "", "")
        Me.numMnos.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, True, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.numMnos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numMnos.Format = New GrapeCity.Win.Input.NumberFormat("###########", "", "", "-", "", "", "")
        Me.numMnos.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.numMnos.Location = New System.Drawing.Point(109, 64)
        Me.numMnos.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.numMnos.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.numMnos.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numMnos.Name = "numMnos"
        Me.numMnos.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.numMnos.ShowContextMenu = False
        Me.numMnos.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.numMnos.Size = New System.Drawing.Size(120, 20)
        Me.numMnos.TabIndex = 5
        Me.numMnos.TabStop = False
        Me.numMnos.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.numMnos.TextMargins = New GrapeCity.Win.Input.Margins(1, 10, 1, 1)
        Me.numMnos.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.numMnos.Value = Nothing
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(6, 64)
        Me.Label6.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 20)
        Me.Label6.TabIndex = 52
        Me.Label6.Text = "マニ番号範囲"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(421, 41)
        Me.Label5.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 20)
        Me.Label5.TabIndex = 51
        Me.Label5.Text = "抽出項目"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbFindItem
        '
        Me.cmbFindItem.AutoSelect = True
        Me.cmbFindItem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbFindItem.ControlEffect = GrapeCity.Win.Input.ControlEffect.FadeIn
        Me.cmbFindItem.DescriptionAutoFit = False
        Me.cmbFindItem.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.cmbFindItem.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbFindItem.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbFindItem.DropDownShadow = True
        Me.cmbFindItem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFindItem.DropDownWidth = 150
        Me.cmbFindItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbFindItem.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbFindItem.IntegralHeight = False
        Me.cmbFindItem.ItemHeight = 18
        Me.cmbFindItem.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "引渡日", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "登録日", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "最終更新日", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "課金発生日", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cmbFindItem.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.MultiColumn
        Me.cmbFindItem.Location = New System.Drawing.Point(524, 41)
        Me.cmbFindItem.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbFindItem.MaxDropDownItems = 20
        Me.cmbFindItem.Name = "cmbFindItem"
        Me.cmbFindItem.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbFindItem.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbFindItem.ShowContextMenu = False
        Me.cmbFindItem.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbFindItem.Size = New System.Drawing.Size(150, 20)
        Me.cmbFindItem.TabIndex = 4
        Me.cmbFindItem.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.cmbFindItem.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.cmbFindItem.Value = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(232, 41)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(27, 20)
        Me.Label3.TabIndex = 48
        Me.Label3.Text = "～"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dteMdatee
        '
        Me.dteMdatee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteMdatee.ControlEffect = GrapeCity.Win.Input.ControlEffect.FadeIn
        Me.dteMdatee.CursorPosition = GrapeCity.Win.Input.DateCursorPosition.DayLeft
        Me.dteMdatee.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.dteMdatee.DisabledForeColor = System.Drawing.Color.Black
        Me.dteMdatee.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteMdatee.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.dteMdatee.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteMdatee.DropDownCalendar.HeaderFormat = "ggg ee年 MM月"
        Me.dteMdatee.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteMdatee.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteMdatee.DropDownCalendar.UseHeaderFormat = True
        Me.dteMdatee.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dteMdatee.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteMdatee.Location = New System.Drawing.Point(262, 41)
        Me.dteMdatee.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dteMdatee.MaxDate = New GrapeCity.Win.Input.DateTimeEx(New Date(9999, 1, 1, 0, 0, 0, 0))
        Me.dteMdatee.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1900, 1, 1, 0, 0, 0, 0))
        Me.dteMdatee.Name = "dteMdatee"
        Me.dteMdatee.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.dteMdatee.ShowContextMenu = False
        Me.dteMdatee.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteMdatee.Size = New System.Drawing.Size(120, 20)
        Me.dteMdatee.TabIndex = 3
        Me.dteMdatee.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.dteMdatee.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.dteMdatee.Value = Nothing
        '
        'dteMdates
        '
        Me.dteMdates.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteMdates.ControlEffect = GrapeCity.Win.Input.ControlEffect.FadeIn
        Me.dteMdates.CursorPosition = GrapeCity.Win.Input.DateCursorPosition.DayLeft
        Me.dteMdates.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.dteMdates.DisabledForeColor = System.Drawing.Color.Black
        Me.dteMdates.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteMdates.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.dteMdates.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteMdates.DropDownCalendar.HeaderFormat = "ggg ee年 MM月"
        Me.dteMdates.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteMdates.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteMdates.DropDownCalendar.UseHeaderFormat = True
        Me.dteMdates.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dteMdates.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteMdates.Location = New System.Drawing.Point(109, 41)
        Me.dteMdates.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dteMdates.MaxDate = New GrapeCity.Win.Input.DateTimeEx(New Date(9999, 1, 1, 0, 0, 0, 0))
        Me.dteMdates.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1900, 1, 1, 0, 0, 0, 0))
        Me.dteMdates.Name = "dteMdates"
        Me.dteMdates.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.dteMdates.ShowContextMenu = False
        Me.dteMdates.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteMdates.Size = New System.Drawing.Size(120, 20)
        Me.dteMdates.TabIndex = 2
        Me.dteMdates.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.dteMdates.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.dteMdates.Value = Nothing
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(6, 41)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 20)
        Me.Label4.TabIndex = 43
        Me.Label4.Text = "抽出日"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'numManiCnt
        '
        Me.numManiCnt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.numManiCnt.ControlEffect = GrapeCity.Win.Input.ControlEffect.FadeIn
        Me.numManiCnt.DisabledBackColor = System.Drawing.Color.White
        Me.numManiCnt.DisabledForeColor = System.Drawing.Color.Black
        Me.numManiCnt.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#######", "", "", "-", "", "", "")
        Me.numManiCnt.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, True, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.numManiCnt.Enabled = False
        Me.numManiCnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numManiCnt.Format = New GrapeCity.Win.Input.NumberFormat("#######", "", "", "-", "", "", "")
        Me.numManiCnt.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.numManiCnt.Location = New System.Drawing.Point(876, 172)
        Me.numManiCnt.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.numManiCnt.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numManiCnt.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numManiCnt.Name = "numManiCnt"
        Me.numManiCnt.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.numManiCnt.ShowContextMenu = False
        Me.numManiCnt.SingleBorderColor = System.Drawing.Color.DarkGray
        Me.numManiCnt.Size = New System.Drawing.Size(120, 20)
        Me.numManiCnt.TabIndex = 55
        Me.numManiCnt.TabStop = False
        Me.numManiCnt.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.numManiCnt.TextMargins = New GrapeCity.Win.Input.Margins(1, 10, 1, 1)
        Me.numManiCnt.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.numManiCnt.Value = Nothing
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(773, 172)
        Me.Label10.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 20)
        Me.Label10.TabIndex = 54
        Me.Label10.Text = "マニフェスト件数"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnPrint
        '
        Me.btnPrint.Enabled = False
        Me.btnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnPrint.Location = New System.Drawing.Point(105, 172)
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(90, 22)
        Me.btnPrint.TabIndex = 3
        Me.btnPrint.Text = "印刷"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'cmbHcd
        '
        Me.cmbHcd.AutoSelect = True
        Me.cmbHcd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbHcd.ControlEffect = GrapeCity.Win.Input.ControlEffect.FadeIn
        Me.cmbHcd.DescriptionAutoFit = False
        Me.cmbHcd.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.cmbHcd.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbHcd.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbHcd.DropDownShadow = True
        Me.cmbHcd.DropDownWidth = 150
        Me.cmbHcd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbHcd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbHcd.IntegralHeight = False
        Me.cmbHcd.ItemHeight = 18
        Me.cmbHcd.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.MultiColumn
        Me.cmbHcd.Location = New System.Drawing.Point(497, 258)
        Me.cmbHcd.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbHcd.MaxDropDownItems = 20
        Me.cmbHcd.Name = "cmbHcd"
        Me.cmbHcd.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbHcd.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbHcd.ShowContextMenu = False
        Me.cmbHcd.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbHcd.Size = New System.Drawing.Size(30, 20)
        Me.cmbHcd.TabIndex = 56
        Me.cmbHcd.Tag = "dgvManiR18"
        Me.cmbHcd.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.cmbHcd.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.cmbHcd.Value = ""
        Me.cmbHcd.Visible = False
        '
        'cmbJcd
        '
        Me.cmbJcd.AutoSelect = True
        Me.cmbJcd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbJcd.ControlEffect = GrapeCity.Win.Input.ControlEffect.FadeIn
        Me.cmbJcd.DescriptionAutoFit = False
        Me.cmbJcd.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.cmbJcd.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbJcd.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbJcd.DropDownShadow = True
        Me.cmbJcd.DropDownWidth = 150
        Me.cmbJcd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbJcd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbJcd.IntegralHeight = False
        Me.cmbJcd.ItemHeight = 18
        Me.cmbJcd.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.MultiColumn
        Me.cmbJcd.Location = New System.Drawing.Point(530, 258)
        Me.cmbJcd.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbJcd.MaxDropDownItems = 20
        Me.cmbJcd.Name = "cmbJcd"
        Me.cmbJcd.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbJcd.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbJcd.ShowContextMenu = False
        Me.cmbJcd.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbJcd.Size = New System.Drawing.Size(30, 20)
        Me.cmbJcd.TabIndex = 57
        Me.cmbJcd.Tag = "dgvManiR18"
        Me.cmbJcd.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.cmbJcd.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.cmbJcd.Value = ""
        Me.cmbJcd.Visible = False
        '
        'cmbScd
        '
        Me.cmbScd.AutoSelect = True
        Me.cmbScd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbScd.ControlEffect = GrapeCity.Win.Input.ControlEffect.FadeIn
        Me.cmbScd.DescriptionAutoFit = False
        Me.cmbScd.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.cmbScd.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbScd.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbScd.DropDownShadow = True
        Me.cmbScd.DropDownWidth = 150
        Me.cmbScd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
