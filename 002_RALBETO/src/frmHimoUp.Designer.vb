<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHimoUp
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
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHimoUp))
        Me.dgvMani1 = New System.Windows.Forms.DataGridView()
        Me.grpItiji = New System.Windows.Forms.GroupBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnReport = New System.Windows.Forms.Button()
        Me.btnFind = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.grpNiji = New System.Windows.Forms.GroupBox()
        Me.dgvMani2 = New System.Windows.Forms.DataGridView()
        Me.h_code1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.h_name1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.j_code1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.j_name1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.com_number11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.com_number21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.com_number31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.m_no1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.m_date1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s_date1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ss_date1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kind_code1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.name_code1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.name_name1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.quant1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.un_code1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.un_name1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.co_code1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sh_code1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sh_name1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.t_code1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.t_name1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.t_date1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lock_kbn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.key_num1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s_code1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s_code2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s_name2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sj_code2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sj_name2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.com_number12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.com_number22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.com_number32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.m_no2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.m_date2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s_date2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ss_date2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kind_code2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kind_name2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.name_code2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.name_name2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.quant2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.un_code2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.un_name2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.co_code2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sh_code2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sh_name2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.h_code2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.h_name2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.j_code2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.j_name2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.key_num2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.key_num_t2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.dgvMani1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpItiji.SuspendLayout()
        Me.grpNiji.SuspendLayout()
        CType(Me.dgvMani2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvMani1
        '
        Me.dgvMani1.AllowUserToAddRows = False
        Me.dgvMani1.AllowUserToDeleteRows = False
        Me.dgvMani1.AllowUserToResizeRows = False
        Me.dgvMani1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dgvMani1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvMani1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvMani1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvMani1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvMani1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.h_code1, Me.h_name1, Me.j_code1, Me.j_name1, Me.com_number11, Me.com_number21, Me.com_number31, Me.m_no1, Me.m_date1, Me.s_date1, Me.ss_date1, Me.kind_code1, Me.name_code1, Me.name_name1, Me.quant1, Me.un_code1, Me.un_name1, Me.co_code1, Me.sh_code1, Me.sh_name1, Me.t_code1, Me.t_name1, Me.t_date1, Me.lock_kbn1, Me.key_num1, Me.s_code1})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvMani1.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvMani1.EnableHeadersVisualStyles = False
        Me.dgvMani1.Location = New System.Drawing.Point(6, 52)
        Me.dgvMani1.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dgvMani1.Name = "dgvMani1"
        Me.dgvMani1.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvMani1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvMani1.RowTemplate.Height = 23
        Me.dgvMani1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvMani1.Size = New System.Drawing.Size(978, 380)
        Me.dgvMani1.TabIndex = 4
        '
        'grpItiji
        '
        Me.grpItiji.Controls.Add(Me.btnCancel)
        Me.grpItiji.Controls.Add(Me.btnReport)
        Me.grpItiji.Controls.Add(Me.btnFind)
        Me.grpItiji.Controls.Add(Me.btnClose)
        Me.grpItiji.Controls.Add(Me.dgvMani1)
        Me.grpItiji.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grpItiji.Location = New System.Drawing.Point(12, 12)
        Me.grpItiji.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.grpItiji.Name = "grpItiji"
        Me.grpItiji.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpItiji.Size = New System.Drawing.Size(987, 436)
        Me.grpItiji.TabIndex = 0
        Me.grpItiji.TabStop = False
        Me.grpItiji.Text = "一次マニフェスト"
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnCancel.Location = New System.Drawing.Point(801, 19)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 30)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "最終取消"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnReport
        '
        Me.btnReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnReport.Location = New System.Drawing.Point(708, 19)
        Me.btnReport.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(90, 30)
        Me.btnReport.TabIndex = 1
        Me.btnReport.Text = "最終報告"
        Me.btnReport.UseVisualStyleBackColor = True
        '
        'btnFind
        '
        Me.btnFind.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnFind.Location = New System.Drawing.Point(6, 19)
        Me.btnFind.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(90, 30)
        Me.btnFind.TabIndex = 0
        Me.btnFind.Text = "絞込み"
        Me.btnFind.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnClose.Location = New System.Drawing.Point(894, 19)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 30)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'grpNiji
        '
        Me.grpNiji.Controls.Add(Me.dgvMani2)
        Me.grpNiji.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grpNiji.Location = New System.Drawing.Point(12, 451)
        Me.grpNiji.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.grpNiji.Name = "grpNiji"
        Me.grpNiji.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpNiji.Size = New System.Drawing.Size(987, 201)
        Me.grpNiji.TabIndex = 1
        Me.grpNiji.TabStop = False
        Me.grpNiji.Text = "二次マニフェスト"
        '
        'dgvMani2
        '
        Me.dgvMani2.AllowUserToAddRows = False
        Me.dgvMani2.AllowUserToDeleteRows = False
        Me.dgvMani2.AllowUserToResizeRows = False
        Me.dgvMani2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dgvMani2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvMani2.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvMani2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvMani2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvMani2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.s_code2, Me.s_name2, Me.sj_code2, Me.sj_name2, Me.com_number12, Me.com_number22, Me.com_number32, Me.m_no2, Me.m_date2, Me.s_date2, Me.ss_date2, Me.kind_code2, Me.kind_name2, Me.name_code2, Me.name_name2, Me.quant2, Me.un_code2, Me.un_name2, Me.co_code2, Me.sh_code2, Me.sh_name2, Me.h_code2, Me.h_name2, Me.j_code2, Me.j_name2, Me.key_num2, Me.key_num_t2})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvMani2.DefaultCellStyle = DataGridViewCellStyle5
        Me.dgvMani2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvMani2.EnableHeadersVisualStyles = False
        Me.dgvMani2.Location = New System.Drawing.Point(3, 16)
        Me.dgvMani2.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dgvMani2.Name = "dgvMani2"
        Me.dgvMani2.ReadOnly = True
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvMani2.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgvMani2.RowHeadersVisible = False
        Me.dgvMani2.RowTemplate.Height = 23
        Me.dgvMani2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvMani2.Size = New System.Drawing.Size(981, 181)
        Me.dgvMani2.TabIndex = 0
        '
        'h_code1
        '
        Me.h_code1.HeaderText = "h_code"
        Me.h_code1.Name = "h_code1"
        Me.h_code1.ReadOnly = True
        Me.h_code1.Visible = False
        Me.h_code1.Width = 63
        '
        'h_name1
        '
        Me.h_name1.HeaderText = "排出事業者名"
        Me.h_name1.Name = "h_name1"
        Me.h_name1.ReadOnly = True
        Me.h_name1.Width = 101
        '
        'j_code1
        '
        Me.j_code1.HeaderText = "j_code"
        Me.j_code1.Name = "j_code1"
        Me.j_code1.ReadOnly = True
        Me.j_code1.Visible = False
        Me.j_code1.Width = 60
        '
        'j_name1
        '
        Me.j_name1.HeaderText = "排出事業場名"
        Me.j_name1.Name = "j_name1"
        Me.j_name1.ReadOnly = True
        Me.j_name1.Width = 101
        '
        'com_number11
        '
        Me.com_number11.HeaderText = "連絡番号"
        Me.com_number11.Name = "com_number11"
        Me.com_number11.ReadOnly = True
        Me.com_number11.Width = 77
        '
        'com_number21
        '
        Me.com_number21.HeaderText = "com_number2"
        Me.com_number21.Name = "com_number21"
        Me.com_number21.ReadOnly = True
        Me.com_number21.Visible = False
        Me.com_number21.Width = 97
        '
        'com_number31
        '
        Me.com_number31.HeaderText = "com_number3"
        Me.com_number31.Name = "com_number31"
        Me.com_number31.ReadOnly = True
        Me.com_number31.Visible = False
        Me.com_number31.Width = 97
        '
        'm_no1
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.m_no1.DefaultCellStyle = DataGridViewCellStyle7
        Me.m_no1.HeaderText = "交付番号"
        Me.m_no1.Name = "m_no1"
        Me.m_no1.ReadOnly = True
        Me.m_no1.Width = 77
        '
        'm_date1
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Format = "yyyy/MM/dd"
        Me.m_date1.DefaultCellStyle = DataGridViewCellStyle8
        Me.m_date1.HeaderText = "交付日付"
        Me.m_date1.Name = "m_date1"
        Me.m_date1.ReadOnly = True
        Me.m_date1.Width = 77
        '
        's_date1
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Format = "yyyy/MM/dd"
        Me.s_date1.DefaultCellStyle = DataGridViewCellStyle9
        Me.s_date1.HeaderText = "処分終了日"
        Me.s_date1.Name = "s_date1"
        Me.s_date1.ReadOnly = True
        Me.s_date1.Width = 89
        '
        'ss_date1
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Format = "yyyy/MM/dd"
        Me.ss_date1.DefaultCellStyle = DataGridViewCellStyle10
        Me.ss_date1.HeaderText = "最終処分終了日"
        Me.ss_date1.Name = "ss_date1"
        Me.ss_date1.ReadOnly = True
        Me.ss_date1.Width = 113
        '
        'kind_code1
        '
        Me.kind_code1.HeaderText = "kind_code"
        Me.kind_code1.Name = "kind_code1"
        Me.kind_code1.ReadOnly = True
        Me.kind_code1.Visible = False
        Me.kind_code1.Width = 78
        '
        'name_code1
        '
        Me.name_code1.HeaderText = "name_code"
        Me.name_code1.Name = "name_code1"
        Me.name_code1.ReadOnly = True
        Me.name_code1.Visible = False
        Me.name_code1.Width = 84
        '
        'name_name1
        '
        Me.name_name1.HeaderText = "廃棄物名称"
        Me.name_name1.Name = "name_name1"
        Me.name_name1.ReadOnly = True
        Me.name_name1.Width = 89
        '
        'quant1
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "#,##0.###"
        Me.quant1.DefaultCellStyle = DataGridViewCellStyle11
        Me.quant1.HeaderText = "数量"
        Me.quant1.Name = "quant1"
        Me.quant1.ReadOnly = True
        Me.quant1.Width = 53
        '
        'un_code1
        '
        Me.un_code1.HeaderText = "un_code"
        Me.un_code1.Name = "un_code1"
        Me.un_code1.ReadOnly = True
        Me.un_code1.Visible = False
        Me.un_code1.Width = 69
        '
        'un_name1
        '
        Me.un_name1.HeaderText = "単位"
        Me.un_name1.Name = "un_name1"
        Me.un_name1.ReadOnly = True
        Me.un_name1.Width = 53
        '
        'co_code1
        '
        Me.co_code1.HeaderText = "co_code"
        Me.co_code1.Name = "co_code1"
        Me.co_code1.ReadOnly = True
        Me.co_code1.Visible = False
        Me.co_code1.Width = 69
        '
        'sh_code1
        '
        Me.sh_code1.HeaderText = "sh_code"
        Me.sh_code1.Name = "sh_code1"
        Me.sh_code1.ReadOnly = True
        Me.sh_code1.Visible = False
        Me.sh_code1.Width = 69
        '
        'sh_name1
        '
        Me.sh_name1.HeaderText = "処分方法"
        Me.sh_name1.Name = "sh_name1"
        Me.sh_name1.ReadOnly = True
        Me.sh_name1.Width = 77
        '
        't_code1
        '
        Me.t_code1.HeaderText = "t_code"
        Me.t_code1.Name = "t_code1"
        Me.t_code1.ReadOnly = True
        Me.t_code1.Visible = False
        Me.t_code1.Width = 61
        '
        't_name1
        '
        Me.t_name1.HeaderText = "運搬受託者名"
        Me.t_name1.Name = "t_name1"
        Me.t_name1.ReadOnly = True
        Me.t_name1.Width = 101
        '
        't_date1
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Format = "yyyy/MM/dd"
        Me.t_date1.DefaultCellStyle = DataGridViewCellStyle12
        Me.t_date1.HeaderText = "運搬終了日"
        Me.t_date1.Name = "t_date1"
        Me.t_date1.ReadOnly = True
        Me.t_date1.Width = 89
        '
        'lock_kbn1
        '
        Me.lock_kbn1.HeaderText = "報告確定区分"
        Me.lock_kbn1.Name = "lock_kbn1"
        Me.lock_kbn1.ReadOnly = True
        Me.lock_kbn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.lock_kbn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.lock_kbn1.Width = 101
        '
        'key_num1
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.key_num1.DefaultCellStyle = DataGridViewCellStyle13
        Me.key_num1.HeaderText = "登録番号"
        Me.key_num1.Name = "key_num1"
        Me.key_num1.ReadOnly = True
        Me.key_num1.Width = 77
        '
        's_code1
        '
        Me.s_code1.HeaderText = "s_code"
        Me.s_code1.Name = "s_code1"
        Me.s_code1.ReadOnly = True
        Me.s_code1.Visible = False
        Me.s_code1.Width = 63
        '
        's_code2
        '
        Me.s_code2.HeaderText = "s_code"
        Me.s_code2.Name = "s_code2"
        Me.s_code2.ReadOnly = True
        Me.s_code2.Visible = False
        Me.s_code2.Width = 63
        '
        's_name2
        '
        Me.s_name2.HeaderText = "処分受託者名"
        Me.s_name2.Name = "s_name2"
        Me.s_name2.ReadOnly = True
        Me.s_name2.Width = 101
        '
        'sj_code2
        '
        Me.sj_code2.HeaderText = "sj_code"
        Me.sj_code2.Name = "sj_code2"
        Me.sj_code2.ReadOnly = True
        Me.sj_code2.Visible = False
        Me.sj_code2.Width = 66
        '
        'sj_name2
        '
        Me.sj_name2.HeaderText = "処分場名"
        Me.sj_name2.Name = "sj_name2"
        Me.sj_name2.ReadOnly = True
        Me.sj_name2.Width = 77
        '
        'com_number12
        '
        Me.com_number12.HeaderText = "連絡番号"
        Me.com_number12.Name = "com_number12"
        Me.com_number12.ReadOnly = True
        Me.com_number12.Width = 77
        '
        'com_number22
        '
        Me.com_number22.HeaderText = "com_number2"
        Me.com_number22.Name = "com_number22"
        Me.com_number22.ReadOnly = True
        Me.com_number22.Visible = False
        Me.com_number22.Width = 97
        '
        'com_number32
        '
        Me.com_number32.HeaderText = "com_number3"
        Me.com_number32.Name = "com_number32"
        Me.com_number32.ReadOnly = True
        Me.com_number32.Visible = False
        Me.com_number32.Width = 97
        '
        'm_no2
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.m_no2.DefaultCellStyle = DataGridViewCellStyle14
        Me.m_no2.HeaderText = "交付番号"
        Me.m_no2.Name = "m_no2"
        Me.m_no2.ReadOnly = True
        Me.m_no2.Width = 77
        '
        'm_date2
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.Format = "yyyy/MM/dd"
        Me.m_date2.DefaultCellStyle = DataGridViewCellStyle15
        Me.m_date2.HeaderText = "交付日付"
        Me.m_date2.Name = "m_date2"
        Me.m_date2.ReadOnly = True
        Me.m_date2.Width = 77
        '
        's_date2
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.Format = "yyyy/MM/dd"
        Me.s_date2.DefaultCellStyle = DataGridViewCellStyle16
        Me.s_date2.HeaderText = "処分終了日"
        Me.s_date2.Name = "s_date2"
        Me.s_date2.ReadOnly = True
        Me.s_date2.Width = 89
        '
        'ss_date2
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.Format = "yyyy/MM/dd"
        Me.ss_date2.DefaultCellStyle = DataGridViewCellStyle17
        Me.ss_date2.HeaderText = "最終処分日"
        Me.ss_date2.Name = "ss_date2"
        Me.ss_date2.ReadOnly = True
        Me.ss_date2.Width = 89
        '
        'kind_code2
        '
        Me.kind_code2.HeaderText = "kind_code"
        Me.kind_code2.Name = "kind_code2"
        Me.kind_code2.ReadOnly = True
        Me.kind_code2.Visible = False
        Me.kind_code2.Width = 78
        '
        'kind_name2
        '
        Me.kind_name2.HeaderText = "廃棄物種類"
        Me.kind_name2.Name = "kind_name2"
        Me.kind_name2.ReadOnly = True
        Me.kind_name2.Width = 89
        '
        'name_code2
        '
        Me.name_code2.HeaderText = "name_code"
        Me.name_code2.Name = "name_code2"
        Me.name_code2.ReadOnly = True
        Me.name_code2.Visible = False
        Me.name_code2.Width = 84
        '
        'name_name2
        '
        Me.name_name2.HeaderText = "廃棄物名称"
        Me.name_name2.Name = "name_name2"
        Me.name_name2.ReadOnly = True
        Me.name_name2.Width = 89
        '
        'quant2
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "#,##0.###"
        Me.quant2.DefaultCellStyle = DataGridViewCellStyle18
        Me.quant2.HeaderText = "数量"
        Me.quant2.Name = "quant2"
        Me.quant2.ReadOnly = True
        Me.quant2.Width = 53
        '
        'un_code2
        '
        Me.un_code2.HeaderText = "un_code"
        Me.un_code2.Name = "un_code2"
        Me.un_code2.ReadOnly = True
        Me.un_code2.Visible = False
        Me.un_code2.Width = 69
        '
        'un_name2
        '
        Me.un_name2.HeaderText = "単位"
        Me.un_name2.Name = "un_name2"
        Me.un_name2.ReadOnly = True
        Me.un_name2.Width = 53
        '
        'co_code2
        '
        Me.co_code2.HeaderText = "co_code"
        Me.co_code2.Name = "co_code2"
        Me.co_code2.ReadOnly = True
        Me.co_code2.Visible = False
        Me.co_code2.Width = 69
        '
        'sh_code2
        '
        Me.sh_code2.HeaderText = "sh_code"
        Me.sh_code2.Name = "sh_code2"
        Me.sh_code2.ReadOnly = True
        Me.sh_code2.Visible = False
        Me.sh_code2.Width = 69
        '
        'sh_name2
        '
        Me.sh_name2.HeaderText = "処分方法"
        Me.sh_name2.Name = "sh_name2"
        Me.sh_name2.ReadOnly = True
        Me.sh_name2.Width = 77
        '
        'h_code2
        '
        Me.h_code2.HeaderText = "h_code"
        Me.h_code2.Name = "h_code2"
        Me.h_code2.ReadOnly = True
        Me.h_code2.Visible = False
        Me.h_code2.Width = 63
        '
        'h_name2
        '
        Me.h_name2.HeaderText = "排出事業者名"
        Me.h_name2.Name = "h_name2"
        Me.h_name2.ReadOnly = True
        Me.h_name2.Width = 101
        '
        'j_code2
        '
        Me.j_code2.HeaderText = "j_code"
        Me.j_code2.Name = "j_code2"
        Me.j_code2.ReadOnly = True
        Me.j_code2.Visible = False
        Me.j_code2.Width = 60
        '
        'j_name2
        '
        Me.j_name2.HeaderText = "排出事業場名"
        Me.j_name2.Name = "j_name2"
        Me.j_name2.ReadOnly = True
        Me.j_name2.Width = 101
        '
        'key_num2
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.key_num2.DefaultCellStyle = DataGridViewCellStyle19
        Me.key_num2.HeaderText = "登録番号"
        Me.key_num2.Name = "key_num2"
        Me.key_num2.ReadOnly = True
        Me.key_num2.Width = 77
        '
        'key_num_t2
        '
        Me.key_num_t2.HeaderText = "key_num_t"
        Me.key_num_t2.Name = "key_num_t2"
        Me.key_num_t2.ReadOnly = True
        Me.key_num_t2.Visible = False
        Me.key_num_t2.Width = 80
        '
        'frmHimoUp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.grpNiji)
        Me.Controls.Add(Me.grpItiji)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1024, 700)
        Me.Name = "frmHimoUp"
        Me.Text = "ＡＳＰ最終処分終了報告"
        CType(Me.dgvMani1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpItiji.ResumeLayout(False)
        Me.grpNiji.ResumeLayout(False)
        CType(Me.dgvMani2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvMani1 As System.Windows.Forms.DataGridView
    Friend WithEvents grpItiji As System.Windows.Forms.GroupBox
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnReport As System.Windows.Forms.Button
    Friend WithEvents grpNiji As System.Windows.Forms.GroupBox
    Friend WithEvents dgvMani2 As System.Windows.Forms.DataGridView
    Friend WithEvents h_code1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents h_name1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents j_code1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents j_name1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents com_number11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents com_number21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents com_number31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m_no1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m_date1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s_date1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ss_date1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kind_code1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents name_code1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents name_name1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents quant1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents un_code1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents un_name1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents co_code1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sh_code1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sh_name1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents t_code1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents t_name1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents t_date1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lock_kbn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents key_num1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s_code1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s_code2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s_name2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sj_code2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sj_name2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents com_number12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents com_number22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents com_number32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m_no2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m_date2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s_date2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ss_date2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kind_code2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kind_name2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents name_code2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents name_name2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents quant2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents un_code2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents un_name2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents co_code2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sh_code2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sh_name2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents h_code2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents h_name2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents j_code2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents j_name2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents key_num2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents key_num_t2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
