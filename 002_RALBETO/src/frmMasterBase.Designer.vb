<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMasterBase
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
        Me.lblOya = New System.Windows.Forms.Label
        Me.txtOya = New System.Windows.Forms.TextBox
        Me.lblOyaName = New System.Windows.Forms.Label
        Me.lblCode = New System.Windows.Forms.Label
        Me.txtCode = New System.Windows.Forms.TextBox
        Me.lblKana = New System.Windows.Forms.Label
        Me.txtKana = New System.Windows.Forms.TextBox
        Me.lblName = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lblYno = New System.Windows.Forms.Label
        Me.txtYno = New System.Windows.Forms.TextBox
        Me.lblAdr1 = New System.Windows.Forms.Label
        Me.txtAdr1 = New System.Windows.Forms.TextBox
        Me.lblAdr2 = New System.Windows.Forms.Label
        Me.txtAdr2 = New System.Windows.Forms.TextBox
        Me.lblTel = New System.Windows.Forms.Label
        Me.txtTel = New System.Windows.Forms.TextBox
        Me.lblFax = New System.Windows.Forms.Label
        Me.txtFax = New System.Windows.Forms.TextBox
        Me.btnUpdate = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblOya
        '
        Me.lblOya.BackColor = System.Drawing.Color.MidnightBlue
        Me.lblOya.ForeColor = System.Drawing.Color.White
        Me.lblOya.Location = New System.Drawing.Point(12, 12)
        Me.lblOya.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblOya.Name = "lblOya"
        Me.lblOya.Size = New System.Drawing.Size(100, 20)
        Me.lblOya.TabIndex = 0
        Me.lblOya.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtOya
        '
        Me.txtOya.Location = New System.Drawing.Point(115, 12)
        Me.txtOya.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.txtOya.Name = "txtOya"
        Me.txtOya.Size = New System.Drawing.Size(80, 19)
        Me.txtOya.TabIndex = 1
        Me.txtOya.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtOya.MaxLength = 9
        Me.txtOya.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblOyaName
        '
        Me.lblOyaName.Location = New System.Drawing.Point(198, 12)
        Me.lblOyaName.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblOyaName.Name = "lblOyaName"
        Me.lblOyaName.Size = New System.Drawing.Size(317, 20)
        Me.lblOyaName.TabIndex = 2
        Me.lblOyaName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCode
        '
        Me.lblCode.BackColor = System.Drawing.Color.MidnightBlue
        Me.lblCode.ForeColor = System.Drawing.Color.White
        Me.lblCode.Location = New System.Drawing.Point(12, 35)
        Me.lblCode.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblCode.Name = "lblCode"
        Me.lblCode.Size = New System.Drawing.Size(100, 20)
        Me.lblCode.TabIndex = 3
        Me.lblCode.Text = "コード"
        Me.lblCode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCode
        '
        Me.txtCode.Location = New System.Drawing.Point(115, 35)
        Me.txtCode.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Size = New System.Drawing.Size(80, 19)
        Me.txtCode.TabIndex = 4
        Me.txtCode.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCode.MaxLength = 9
        Me.txtCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblKana
        '
        Me.lblKana.BackColor = System.Drawing.Color.MidnightBlue
        Me.lblKana.ForeColor = System.Drawing.Color.White
        Me.lblKana.Location = New System.Drawing.Point(12, 58)
        Me.lblKana.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblKana.Name = "lblKana"
        Me.lblKana.Size = New System.Drawing.Size(100, 20)
        Me.lblKana.TabIndex = 5
        Me.lblKana.Text = "フリガナ"
        Me.lblKana.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKana
        '
        Me.txtKana.Location = New System.Drawing.Point(115, 58)
        Me.txtKana.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.txtKana.Name = "txtKana"
        Me.txtKana.Size = New System.Drawing.Size(200, 19)
        Me.txtKana.TabIndex = 6
        Me.txtKana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtKana.AccessibleName = "フリガナ"
        Me.txtKana.Tag = "kana"
        '
        'lblName
        '
        Me.lblName.BackColor = System.Drawing.Color.MidnightBlue
        Me.lblName.ForeColor = System.Drawing.Color.White
        Me.lblName.Location = New System.Drawing.Point(12, 81)
        Me.lblName.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(100, 20)
        Me.lblName.TabIndex = 7
        Me.lblName.Text = "名称"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(115, 81)
        Me.txtName.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(400, 19)
        Me.txtName.TabIndex = 8
        Me.txtName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtName.AccessibleName = "名称"
        Me.txtName.Tag = "name"
        '
        'lblYno
        '
        Me.lblYno.BackColor = System.Drawing.Color.MidnightBlue
        Me.lblYno.ForeColor = System.Drawing.Color.White
        Me.lblYno.Location = New System.Drawing.Point(12, 104)
        Me.lblYno.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblYno.Name = "lblYno"
        Me.lblYno.Size = New System.Drawing.Size(100, 20)
        Me.lblYno.TabIndex = 9
        Me.lblYno.Text = "郵便番号"
        Me.lblYno.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtYno
        '
        Me.txtYno.Location = New System.Drawing.Point(115, 104)
        Me.txtYno.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.txtYno.Name = "txtYno"
        Me.txtYno.Size = New System.Drawing.Size(80, 19)
        Me.txtYno.TabIndex = 10
        Me.txtYno.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtYno.AccessibleName = "郵便番号"
        Me.txtYno.Tag = "y_no"
        '
        'lblAdr1
        '
        Me.lblAdr1.BackColor = System.Drawing.Color.MidnightBlue
        Me.lblAdr1.ForeColor = System.Drawing.Color.White
        Me.lblAdr1.Location = New System.Drawing.Point(12, 127)
        Me.lblAdr1.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblAdr1.Name = "lblAdr1"
        Me.lblAdr1.Size = New System.Drawing.Size(100, 20)
        Me.lblAdr1.TabIndex = 11
        Me.lblAdr1.Text = "住所１"
        Me.lblAdr1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtAdr1
        '
        Me.txtAdr1.Location = New System.Drawing.Point(115, 127)
        Me.txtAdr1.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.txtAdr1.Name = "txtAdr1"
        Me.txtAdr1.Size = New System.Drawing.Size(400, 19)
        Me.txtAdr1.TabIndex = 12
        Me.txtAdr1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtAdr1.AccessibleName = "住所１"
        Me.txtAdr1.Tag = "adr1"
        '
        'lblAdr2
        '
        Me.lblAdr2.BackColor = System.Drawing.Color.MidnightBlue
        Me.lblAdr2.ForeColor = System.Drawing.Color.White
        Me.lblAdr2.Location = New System.Drawing.Point(12, 150)
        Me.lblAdr2.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblAdr2.Name = "lblAdr2"
        Me.lblAdr2.Size = New System.Drawing.Size(100, 20)
        Me.lblAdr2.TabIndex = 13
        Me.lblAdr2.Text = "住所２"
        Me.lblAdr2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtAdr2
        '
        Me.txtAdr2.Location = New System.Drawing.Point(115, 150)
        Me.txtAdr2.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.txtAdr2.Name = "txtAdr2"
        Me.txtAdr2.Size = New System.Drawing.Size(400, 19)
        Me.txtAdr2.TabIndex = 14
        Me.txtAdr2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtAdr2.AccessibleName = "住所２"
        Me.txtAdr2.Tag = "adr2"
        '
        'lblTel
        '
        Me.lblTel.BackColor = System.Drawing.Color.MidnightBlue
        Me.lblTel.ForeColor = System.Drawing.Color.White
        Me.lblTel.Location = New System.Drawing.Point(12, 173)
        Me.lblTel.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblTel.Name = "lblTel"
        Me.lblTel.Size = New System.Drawing.Size(100, 20)
        Me.lblTel.TabIndex = 15
        Me.lblTel.Text = "電話番号"
        Me.lblTel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTel
        '
        Me.txtTel.Location = New System.Drawing.Point(115, 173)
        Me.txtTel.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.txtTel.Name = "txtTel"
        Me.txtTel.Size = New System.Drawing.Size(140, 19)
        Me.txtTel.TabIndex = 16
        Me.txtTel.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTel.AccessibleName = "電話番号"
        Me.txtTel.Tag = "tel"
        '
        'lblFax
        '
        Me.lblFax.BackColor = System.Drawing.Color.MidnightBlue
        Me.lblFax.ForeColor = System.Drawing.Color.White
        Me.lblFax.Location = New System.Drawing.Point(12, 196)
        Me.lblFax.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblFax.Name = "lblFax"
        Me.lblFax.Size = New System.Drawing.Size(100, 20)
        Me.lblFax.TabIndex = 17
        Me.lblFax.Text = "ＦＡＸ番号"
        Me.lblFax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFax
        '
        Me.txtFax.Location = New System.Drawing.Point(115, 196)
        Me.txtFax.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(140, 19)
        Me.txtFax.TabIndex = 18
        Me.txtFax.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtFax.AccessibleName = "ＦＡＸ番号"
        Me.txtFax.Tag = "fax"
        '
        'btnUpdate
        '
        Me.btnUpdate.Location = New System.Drawing.Point(332, 226)
        Me.btnUpdate.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(90, 30)
        Me.btnUpdate.TabIndex = 19
        Me.btnUpdate.Text = "登録"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(425, 226)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 30)
        Me.btnClose.TabIndex = 20
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmMasterBase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(530, 266)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.txtFax)
        Me.Controls.Add(Me.lblFax)
        Me.Controls.Add(Me.txtTel)
        Me.Controls.Add(Me.lblTel)
        Me.Controls.Add(Me.txtAdr2)
        Me.Controls.Add(Me.lblAdr2)
        Me.Controls.Add(Me.txtAdr1)
        Me.Controls.Add(Me.lblAdr1)
        Me.Controls.Add(Me.txtYno)
        Me.Controls.Add(Me.lblYno)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.txtKana)
        Me.Controls.Add(Me.lblKana)
        Me.Controls.Add(Me.txtCode)
        Me.Controls.Add(Me.lblCode)
        Me.Controls.Add(Me.lblOyaName)
        Me.Controls.Add(Me.txtOya)
        Me.Controls.Add(Me.lblOya)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmMasterBase"
        Me.Text = "マスタ登録"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lblOya As System.Windows.Forms.Label
    Friend WithEvents txtOya As System.Windows.Forms.TextBox
    Friend WithEvents lblOyaName As System.Windows.Forms.Label
    Friend WithEvents lblCode As System.Windows.Forms.Label
    Friend WithEvents txtCode As System.Windows.Forms.TextBox
    Friend WithEvents lblKana As System.Windows.Forms.Label
    Friend WithEvents txtKana As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblYno As System.Windows.Forms.Label
    Friend WithEvents txtYno As System.Windows.Forms.TextBox
    Friend WithEvents lblAdr1 As System.Windows.Forms.Label
    Friend WithEvents txtAdr1 As System.Windows.Forms.TextBox
    Friend WithEvents lblAdr2 As System.Windows.Forms.Label
    Friend WithEvents txtAdr2 As System.Windows.Forms.TextBox
    Friend WithEvents lblTel As System.Windows.Forms.Label
    Friend WithEvents txtTel As System.Windows.Forms.TextBox
    Friend WithEvents lblFax As System.Windows.Forms.Label
    Friend WithEvents txtFax As System.Windows.Forms.TextBox
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
