<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRealtime
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRealtime))
        Me.btnFind = New System.Windows.Forms.Button
        Me.dgvJwnetList = New System.Windows.Forms.DataGridView
        Me.key_num = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.m_date = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.m_no = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ord_no = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.kind_name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.name_name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.co_name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.sh_name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.quant = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.un_name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.h_name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.j_name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.t_name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.s_name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.sj_name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.t_date = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.s_date = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ss_date = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.m_kbn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnTrans = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnList = New System.Windows.Forms.Button
        Me.btnDL = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.timReal = New System.Windows.Forms.Timer(Me.components)
        Me.btnDeleted = New System.Windows.Forms.Button
        Me.cmbBumon = New GrapeCity.Win.Input.Combo
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbTanto = New GrapeCity.Win.Input.Combo
        CType(Me.dgvJwnetList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBumon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTanto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnFind
        '
        Me.btnFind.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnFind.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnFind.Location = New System.Drawing.Point(909, 9)
        Me.btnFind.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(90, 42)
        Me.btnFind.TabIndex = 21
        Me.btnFind.TabStop = False
        Me.btnFind.Text = "マニ抽出"
        Me.btnFind.UseVisualStyleBackColor = True
        '
        'dgvJwnetList
        '
        Me.dgvJwnetList.AllowUserToAddRows = False
        Me.dgvJwnetList.AllowUserToDeleteRows = False
        Me.dgvJwnetList.AllowUserToResizeRows = False
        Me.dgvJwnetList.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dgvJwnetList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvJwnetList.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvJwnetList.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.dgvJwnetList.ColumnHeadersHeight = 27
        Me.dgvJwnetList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvJwnetList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.key_num, Me.m_date, Me.m_no, Me.ord_no, Me.kind_name, Me.name_name, Me.co_name, Me.sh_name, Me.quant, Me.un_name, Me.h_name, Me.j_name, Me.t_name, Me.s_name, Me.sj_name, Me.t_date, Me.s_date, Me.ss_date, Me.m_kbn})
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvJwnetList.DefaultCellStyle = DataGridViewCellStyle26
        Me.dgvJwnetList.EnableHeadersVisualStyles = False
        Me.dgvJwnetList.Location = New System.Drawing.Point(12, 54)
        Me.dgvJwnetList.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dgvJwnetList.Name = "dgvJwnetList"
        Me.dgvJwnetList.ReadOnly = True
        Me.dgvJwnetList.RowTemplate.Height = 26
        Me.dgvJwnetList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvJwnetList.Size = New System.Drawing.Size(987, 565)
        Me.dgvJwnetList.TabIndex = 22
        '
        'key_num
        '
        Me.key_num.HeaderText = "登録番号"
        Me.key_num.Name = "key_num"
        Me.key_num.ReadOnly = True
        Me.key_num.Width = 79
        '
        'm_date
        '
        DataGridViewCellStyle27.Format = "yyyy/MM/dd"
        Me.m_date.DefaultCellStyle = DataGridViewCellStyle27
        Me.m_date.HeaderText = "引渡日"
        Me.m_date.Name = "m_date"
        Me.m_date.ReadOnly = True
        Me.m_date.Width = 67
        '
        'm_no
        '
        DataGridViewCellStyle28.Format = "###########"
        Me.m_no.DefaultCellStyle = DataGridViewCellStyle28
        Me.m_no.HeaderText = "マニフェスト番号"
        Me.m_no.Name = "m_no"
        Me.m_no.ReadOnly = True
        Me.m_no.Width = 105
        '
        'ord_no
        '
        DataGridViewCellStyle29.Format = "#########"
        Me.ord_no.DefaultCellStyle = DataGridViewCellStyle29
        Me.ord_no.HeaderText = "整理番号"
        Me.ord_no.Name = "ord_no"
        Me.ord_no.ReadOnly = True
        Me.ord_no.Width = 79
        '
        'kind_name
        '
        Me.kind_name.HeaderText = "種類"
        Me.kind_name.Name = "kind_name"
        Me.kind_name.ReadOnly = True
        Me.kind_name.Width = 55
        '
        'name_name
        '
        Me.name_name.HeaderText = "名称"
        Me.name_name.Name = "name_name"
        Me.name_name.ReadOnly = True
        Me.name_name.Width = 55
        '
        'co_name
        '
        Me.co_name.HeaderText = "処理区分"
        Me.co_name.Name = "co_name"
        Me.co_name.ReadOnly = True
        Me.co_name.Width = 79
        '
        'sh_name
        '
        Me.sh_name.HeaderText = "処理方法"
        Me.sh_name.Name = "sh_name"
        Me.sh_name.ReadOnly = True
        Me.sh_name.Width = 79
        '
        'quant
        '
        DataGridViewCellStyle30.Format = "#,##0.000"
        Me.quant.DefaultCellStyle = DataGridViewCellStyle30
        Me.quant.HeaderText = "数量"
        Me.quant.Name = "quant"
        Me.quant.ReadOnly = True
        Me.quant.Width = 55
        '
        'un_name
        '
        Me.un_name.HeaderText = "単位"
        Me.un_name.Name = "un_name"
        Me.un_name.ReadOnly = True
        Me.un_name.Width = 55
        '
        'h_name
        '
        Me.h_name.HeaderText = "排出事業者"
        Me.h_name.Name = "h_name"
        Me.h_name.ReadOnly = True
        Me.h_name.Width = 91
        '
        'j_name
        '
        Me.j_name.HeaderText = "排出事業場"
        Me.j_name.Name = "j_name"
        Me.j_name.ReadOnly = True
        Me.j_name.Width = 91
        '
        't_name
        '
        Me.t_name.HeaderText = "運搬受託者"
        Me.t_name.Name = "t_name"
        Me.t_name.ReadOnly = True
        Me.t_name.Width = 91
        '
        's_name
        '
        Me.s_name.HeaderText = "処分受託者"
        Me.s_name.Name = "s_name"
        Me.s_name.ReadOnly = True
        Me.s_name.Width = 91
        '
        'sj_name
        '
        Me.sj_name.HeaderText = "処分場"
        Me.sj_name.Name = "sj_name"
        Me.sj_name.ReadOnly = True
        Me.sj_name.Width = 67
        '
        't_date
        '
        DataGridViewCellStyle31.Format = "yyyy/MM/dd"
        Me.t_date.DefaultCellStyle = DataGridViewCellStyle31
        Me.t_date.HeaderText = "運搬日"
        Me.t_date.Name = "t_date"
        Me.t_date.ReadOnly = True
        Me.t_date.Width = 67
        '
        's_date
        '
        DataGridViewCellStyle32.Format = "yyyy/MM/dd"
        Me.s_date.DefaultCellStyle = DataGridViewCellStyle32
        Me.s_date.HeaderText = "処分日"
        Me.s_date.Name = "s_date"
        Me.s_date.ReadOnly = True
        Me.s_date.Width = 67
        '
        'ss_date
        '
        DataGridViewCellStyle33.Format = "yyyy/MM/dd"
        Me.ss_date.DefaultCellStyle = DataGridViewCellStyle33
        Me.ss_date.HeaderText = "最終日"
        Me.ss_date.Name = "ss_date"
        Me.ss_date.ReadOnly = True
        Me.ss_date.Width = 67
        '
        'm_kbn
        '
        Me.m_kbn.HeaderText = "m_kbn"
        Me.m_kbn.Name = "m_kbn"
        Me.m_kbn.ReadOnly = True
        Me.m_kbn.Visible = False
        Me.m_kbn.Width = 70
        '
        'btnTrans
        '
        Me.btnTrans.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnTrans.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnTrans.Location = New System.Drawing.Point(816, 622)
        Me.btnTrans.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnTrans.Name = "btnTrans"
        Me.btnTrans.Size = New System.Drawing.Size(90, 30)
        Me.btnTrans.TabIndex = 97
        Me.btnTrans.Text = "送信"
        Me.btnTrans.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnClose.Location = New System.Drawing.Point(909, 622)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 30)
        Me.btnClose.TabIndex = 96
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnList
        '
        Me.btnList.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnList.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnList.Location = New System.Drawing.Point(12, 622)
        Me.btnList.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnList.Name = "btnList"
        Me.btnList.Size = New System.Drawing.Size(90, 30)
        Me.btnList.TabIndex = 98
        Me.btnList.Text = "チェックリスト"
        Me.btnList.UseVisualStyleBackColor = True
        '
        'btnDL
        '
        Me.btnDL.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnDL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnDL.Location = New System.Drawing.Point(105, 622)
        Me.btnDL.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnDL.Name = "btnDL"
        Me.btnDL.Size = New System.Drawing.Size(90, 30)
        Me.btnDL.TabIndex = 99
        Me.btnDL.Text = "ダウンロード"
        Me.btnDL.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(12, 28)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(484, 23)
        Me.Label1.TabIndex = 100
        Me.Label1.Text = "送信するマニフェストの範囲を選択して下さい（送信対象データは青く反転します）"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'timReal
        '
        Me.timReal.Interval = 60000
        '
        'btnDeleted
        '
        Me.btnDeleted.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnDeleted.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnDeleted.Location = New System.Drawing.Point(723, 622)
        Me.btnDeleted.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnDeleted.Name = "btnDeleted"
        Me.btnDeleted.Size = New System.Drawing.Size(90, 30)
        Me.btnDeleted.TabIndex = 101
        Me.btnDeleted.TabStop = False
        Me.btnDeleted.Text = "削除解放"
        Me.btnDeleted.UseVisualStyleBackColor = True
        Me.btnDeleted.Visible = False
        '
        'cmbBumon
        '
        Me.cmbBumon.AutoSelect = True
        Me.cmbBumon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbBumon.ControlEffect = GrapeCity.Win.Input.ControlEffect.Raised
        Me.cmbBumon.DescriptionAutoFit = False
        Me.cmbBumon.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.cmbBumon.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbBumon.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.cmbBumon.DropDownShadow = True
        Me.cmbBumon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBumon.DropDownWidth = 150
        Me.cmbBumon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbBumon.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbBumon.IntegralHeight = False
        Me.cmbBumon.ItemHeight = 18
        Me.cmbBumon.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.VisualStyle
        Me.cmbBumon.Location = New System.Drawing.Point(756, 9)
        Me.cmbBumon.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbBumon.MaxDropDownItems = 20
        Me.cmbBumon.Name = "cmbBumon"
        Me.cmbBumon.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbBumon.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbBumon.ShowContextMenu = False
        Me.cmbBumon.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbBumon.Size = New System.Drawing.Size(150, 20)
        Me.cmbBumon.TabIndex = 102
        Me.cmbBumon.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.cmbBumon.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.cmbBumon.Value = ""
        Me.cmbBumon.Visible = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(653, 9)
        Me.Label6.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 20)
        Me.Label6.TabIndex = 103
        Me.Label6.Text = "部門"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(653, 32)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.TabIndex = 104
        Me.Label2.Text = "担当者"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.Visible = False
        '
        'cmbTanto
        '
        Me.cmbTanto.AutoSelect = True
        Me.cmbTanto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbTanto.ControlEffect = GrapeCity.Win.Input.ControlEffect.Raised
        Me.cmbTanto.DescriptionAutoFit = False
        Me.cmbTanto.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.cmbTanto.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbTanto.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.cmbTanto.DropDownShadow = True
        Me.cmbTanto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTanto.DropDownWidth = 150
        Me.cmbTanto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTanto.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbTanto.IntegralHeight = False
        Me.cmbTanto.ItemHeight = 18
        Me.cmbTanto.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.VisualStyle
        Me.cmbTanto.Location = New System.Drawing.Point(756, 31)
        Me.cmbTanto.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbTanto.MaxDropDownItems = 20
        Me.cmbTanto.Name = "cmbTanto"
        Me.cmbTanto.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbTanto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbTanto.ShowContextMenu = False
        Me.cmbTanto.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbTanto.Size = New System.Drawing.Size(150, 20)
        Me.cmbTanto.TabIndex = 105
        Me.cmbTanto.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.cmbTanto.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.cmbTanto.Value = ""
        Me.cmbTanto.Visible = False
        '
        'frmRealtime
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.cmbTanto)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cmbBumon)
        Me.Controls.Add(Me.btnDeleted)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnDL)
        Me.Controls.Add(Me.btnList)
        Me.Controls.Add(Me.btnTrans)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.dgvJwnetList)
        Me.Controls.Add(Me.btnFind)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1024, 700)
        Me.Name = "frmRealtime"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ＡＳＰリアルタイム送信"
        CType(Me.dgvJwnetList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBumon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTanto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents dgvJwnetList As System.Windows.Forms.DataGridView
    Friend WithEvents btnTrans As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnList As System.Windows.Forms.Button
    Friend WithEvents btnDL As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents timReal As System.Windows.Forms.Timer
    Friend WithEvents btnDeleted As System.Windows.Forms.Button
    Friend WithEvents key_num As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m_no As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ord_no As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kind_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents name_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents co_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sh_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents quant As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents un_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents h_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents j_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents t_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sj_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents t_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ss_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m_kbn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmbBumon As GrapeCity.Win.Input.Combo
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbTanto As GrapeCity.Win.Input.Combo
End Class
