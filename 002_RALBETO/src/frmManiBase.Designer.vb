<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmManiBase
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
        Me.lblKey = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtMno = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtMdate = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtOrdNo = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblHname = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblJname = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblKind = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblWaste = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtQuant = New System.Windows.Forms.TextBox
        Me.lblUnit = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblSname = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.lblSJname = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtSdate = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtLastDate = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.dgvUn = New System.Windows.Forms.DataGridView
        Me.colKukan = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colTname = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colTJname = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colTtanto = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colTdate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnUpdate = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        CType(Me.dgvUn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "登録番号"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKey
        '
        Me.lblKey.Location = New System.Drawing.Point(115, 12)
        Me.lblKey.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblKey.Name = "lblKey"
        Me.lblKey.Size = New System.Drawing.Size(100, 20)
        Me.lblKey.TabIndex = 1
        Me.lblKey.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKey.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(12, 35)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "交付番号"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMno
        '
        Me.txtMno.Location = New System.Drawing.Point(115, 35)
        Me.txtMno.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.txtMno.Name = "txtMno"
        Me.txtMno.Size = New System.Drawing.Size(140, 19)
        Me.txtMno.TabIndex = 3
        Me.txtMno.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMno.MaxLength = 18
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(270, 35)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "交付日"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMdate
        '
        Me.txtMdate.Location = New System.Drawing.Point(373, 35)
        Me.txtMdate.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.txtMdate.Name = "txtMdate"
        Me.txtMdate.Size = New System.Drawing.Size(100, 19)
        Me.txtMdate.TabIndex = 5
        Me.txtMdate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMdate.MaxLength = 10
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(488, 35)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 20)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "整理番号"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtOrdNo
        '
        Me.txtOrdNo.Location = New System.Drawing.Point(591, 35)
        Me.txtOrdNo.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.txtOrdNo.Name = "txtOrdNo"
        Me.txtOrdNo.Size = New System.Drawing.Size(100, 19)
        Me.txtOrdNo.TabIndex = 7
        Me.txtOrdNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtOrdNo.MaxLength = 9
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(12, 58)
        Me.Label5.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 20)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "排出事業者"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHname
        '
        Me.lblHname.Location = New System.Drawing.Point(115, 58)
        Me.lblHname.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblHname.Name = "lblHname"
        Me.lblHname.Size = New System.Drawing.Size(576, 20)
        Me.lblHname.TabIndex = 9
        Me.lblHname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHname.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(12, 81)
        Me.Label6.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 20)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "排出事業場"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJname
        '
        Me.lblJname.Location = New System.Drawing.Point(115, 81)
        Me.lblJname.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblJname.Name = "lblJname"
        Me.lblJname.Size = New System.Drawing.Size(576, 20)
        Me.lblJname.TabIndex = 11
        Me.lblJname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblJname.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(12, 104)
        Me.Label7.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 20)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "種類"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKind
        '
        Me.lblKind.Location = New System.Drawing.Point(115, 104)
        Me.lblKind.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblKind.Name = "lblKind"
        Me.lblKind.Size = New System.Drawing.Size(250, 20)
        Me.lblKind.TabIndex = 13
        Me.lblKind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKind.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(373, 104)
        Me.Label8.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 20)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "名称"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWaste
        '
        Me.lblWaste.Location = New System.Drawing.Point(476, 104)
        Me.lblWaste.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblWaste.Name = "lblWaste"
        Me.lblWaste.Size = New System.Drawing.Size(215, 20)
        Me.lblWaste.TabIndex = 15
        Me.lblWaste.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWaste.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(12, 127)
        Me.Label9.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 20)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "数量"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtQuant
        '
        Me.txtQuant.Location = New System.Drawing.Point(115, 127)
        Me.txtQuant.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.txtQuant.Name = "txtQuant"
        Me.txtQuant.Size = New System.Drawing.Size(100, 19)
        Me.txtQuant.TabIndex = 17
        Me.txtQuant.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtQuant.MaxLength = 12
        '
        'lblUnit
        '
        Me.lblUnit.Location = New System.Drawing.Point(218, 127)
        Me.lblUnit.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblUnit.Name = "lblUnit"
        Me.lblUnit.Size = New System.Drawing.Size(48, 20)
        Me.lblUnit.TabIndex = 18
        Me.lblUnit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(12, 150)
        Me.Label10.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 20)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "処分受託者"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSname
        '
        Me.lblSname.Location = New System.Drawing.Point(115, 150)
        Me.lblSname.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblSname.Name = "lblSname"
        Me.lblSname.Size = New System.Drawing.Size(576, 20)
        Me.lblSname.TabIndex = 20
        Me.lblSname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSname.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(12, 173)
        Me.Label11.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 20)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "処分事業場"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSJname
        '
        Me.lblSJname.Location = New System.Drawing.Point(115, 173)
        Me.lblSJname.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblSJname.Name = "lblSJname"
        Me.lblSJname.Size = New System.Drawing.Size(576, 20)
        Me.lblSJname.TabIndex = 22
        Me.lblSJname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSJname.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(12, 196)
        Me.Label12.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 20)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "処分終了日"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSdate
        '
        Me.txtSdate.Location = New System.Drawing.Point(115, 196)
        Me.txtSdate.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.txtSdate.Name = "txtSdate"
        Me.txtSdate.Size = New System.Drawing.Size(100, 19)
        Me.txtSdate.TabIndex = 24
        Me.txtSdate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSdate.MaxLength = 10
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(270, 196)
        Me.Label13.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 20)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "最終処分日"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtLastDate
        '
        Me.txtLastDate.Location = New System.Drawing.Point(373, 196)
        Me.txtLastDate.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.txtLastDate.Name = "txtLastDate"
        Me.txtLastDate.Size = New System.Drawing.Size(100, 19)
        Me.txtLastDate.TabIndex = 26
        Me.txtLastDate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtLastDate.MaxLength = 10
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(12, 222)
        Me.Label14.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(679, 20)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "運搬"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dgvUn
        '
        Me.dgvUn.AllowUserToAddRows = False
        Me.dgvUn.AllowUserToDeleteRows = False
        Me.dgvUn.AllowUserToResizeRows = False
        Me.dgvUn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvUn.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvUn.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colKukan, Me.colTname, Me.colTJname, Me.colTtanto, Me.colTdate})
        Me.dgvUn.Location = New System.Drawing.Point(12, 245)
        Me.dgvUn.MultiSelect = False
        Me.dgvUn.Name = "dgvUn"
        Me.dgvUn.ReadOnly = False
        Me.dgvUn.RowHeadersVisible = False
        Me.dgvUn.RowTemplate.Height = 21
        Me.dgvUn.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvUn.Size = New System.Drawing.Size(679, 160)
        Me.dgvUn.TabIndex = 28
        '
        'colKukan
        '
        Me.colKukan.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colKukan.HeaderText = "区間"
        Me.colKukan.Name = "colKukan"
        Me.colKukan.ReadOnly = True
        Me.colKukan.Width = 50
        '
        'colTname
        '
        Me.colTname.HeaderText = "運搬受託者"
        Me.colTname.Name = "colTname"
        Me.colTname.ReadOnly = True
        Me.colTname.Width = 200
        '
        'colTJname
        '
        Me.colTJname.HeaderText = "運搬先事業場"
        Me.colTJname.Name = "colTJname"
        Me.colTJname.ReadOnly = True
        Me.colTJname.Width = 200
        '
        'colTtanto
        '
        Me.colTtanto.HeaderText = "運搬担当者"
        Me.colTtanto.Name = "colTtanto"
        Me.colTtanto.ReadOnly = False
        Me.colTtanto.Width = 110
        '
        'colTdate
        '
        Me.colTdate.HeaderText = "運搬終了日"
        Me.colTdate.Name = "colTdate"
        Me.colTdate.ReadOnly = False
        Me.colTdate.Width = 100
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(505, 414)
        Me.btnUpdate.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(90, 30)
        Me.btnUpdate.TabIndex = 29
        Me.btnUpdate.Text = "登録"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(601, 414)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 30)
        Me.btnClose.TabIndex = 30
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmManiBase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(703, 452)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.dgvUn)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtLastDate)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtSdate)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lblSJname)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lblSname)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lblUnit)
        Me.Controls.Add(Me.txtQuant)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lblWaste)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblKind)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblJname)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblHname)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtOrdNo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtMdate)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtMno)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblKey)
        Me.Controls.Add(Me.Label1)
        Me.MinimumSize = New System.Drawing.Size(719, 400)
        Me.Name = "frmManiBase"
        Me.Text = "マニフェスト入力"
        CType(Me.dgvUn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblKey As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtMno As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtMdate As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtOrdNo As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblHname As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblJname As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblKind As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblWaste As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtQuant As System.Windows.Forms.TextBox
    Friend WithEvents lblUnit As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblSname As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblSJname As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtSdate As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtLastDate As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents dgvUn As System.Windows.Forms.DataGridView
    Friend WithEvents colKukan As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTJname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTtanto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTdate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
