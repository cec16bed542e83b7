Imports GrapeCity.Win.Input

Partial Class frmWebDownload
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()

        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWebDownload))
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle47.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle47.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle47.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle47.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle47.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvManiR32.DefaultCellStyle = DataGridViewCellStyle47
        Me.dgvManiR32.EnableHeadersVisualStyles = False
        Me.dgvManiR32.Location = New System.Drawing.Point(461, 172)
        Me.dgvManiR32.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dgvManiR32.Name = "dgvManiR32"
        Me.dgvManiR32.ReadOnly = True
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle48.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle48.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle48.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle48.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle48.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvManiR32.RowHeadersDefaultCellStyle = DataGridViewCellStyle48
        Me.dgvManiR32.RowTemplate.Height = 23
        Me.dgvManiR32.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvManiR32.Size = New System.Drawing.Size(30, 30)
        Me.dgvManiR32.TabIndex = 78
        '
        'LayoutNoR32
        '
        Me.LayoutNoR32.HeaderText = "レイアウト番号"
        Me.LayoutNoR32.Name = "LayoutNoR32"
        Me.LayoutNoR32.ReadOnly = True
        Me.LayoutNoR32.Visible = False
        Me.LayoutNoR32.Width = 99
        '
        'KinouNoR32
        '
        Me.KinouNoR32.HeaderText = "機能番号"
        Me.KinouNoR32.Name = "KinouNoR32"
        Me.KinouNoR32.ReadOnly = True
        Me.KinouNoR32.Visible = False
        Me.KinouNoR32.Width = 79
        '
        'RadialCodeR32
        '
        Me.RadialCodeR32.HeaderText = "放射線物質コード"
        Me.RadialCodeR32.Name = "RadialCodeR32"
        Me.RadialCodeR32.ReadOnly = True
        Me.RadialCodeR32.Width = 106
        '
        'RadialNameR32
        '
        Me.RadialNameR32.HeaderText = "放射線物質名"
        Me.RadialNameR32.Name = "RadialNameR32"
        Me.RadialNameR32.ReadOnly = True
        Me.RadialNameR32.Width = 91
        '
        'RadialKbn1R32
        '
        Me.RadialKbn1R32.HeaderText = "放射線測定区分"
        Me.RadialKbn1R32.Name = "RadialKbn1R32"
        Me.RadialKbn1R32.ReadOnly = True
        Me.RadialKbn1R32.Visible = False
        Me.RadialKbn1R32.Width = 82
        '
        'RadialKbn2R32
        '
        Me.RadialKbn2R32.HeaderText = "放射線検出区分"
        Me.RadialKbn2R32.Name = "RadialKbn2R32"
        Me.RadialKbn2R32.ReadOnly = True
        Me.RadialKbn2R32.Visible = False
        Me.RadialKbn2R32.Width = 113
        '
        'RadialValueR32
        '
        Me.RadialValueR32.HeaderText = "放射線値"
        Me.RadialValueR32.Name = "RadialValueR32"
        Me.RadialValueR32.ReadOnly = True
        Me.RadialValueR32.Width = 113
        '
        'RadialUnCodeR32
        '
        Me.RadialUnCodeR32.HeaderText = "放射線単位コード"
        Me.RadialUnCodeR32.Name = "RadialUnCodeR32"
        Me.RadialUnCodeR32.ReadOnly = True
        Me.RadialUnCodeR32.Visible = False
        Me.RadialUnCodeR32.Width = 113
        '
        'RadialUnNameR32
        '
        Me.RadialUnNameR32.HeaderText = "放射線単位名"
        Me.RadialUnNameR32.Name = "RadialUnNameR32"
        Me.RadialUnNameR32.ReadOnly = True
        Me.RadialUnNameR32.Visible = False
        Me.RadialUnNameR32.Width = 102
        '
        'MemoR32
        '
        Me.MemoR32.HeaderText = "備考"
        Me.MemoR32.Name = "MemoR32"
        Me.MemoR32.ReadOnly = True
        Me.MemoR32.Visible = False
        '
        'ErrCntR32
        '
        Me.ErrCntR32.HeaderText = "エラー件数"
        Me.ErrCntR32.Name = "ErrCntR32"
        Me.ErrCntR32.ReadOnly = True
        Me.ErrCntR32.Visible = False
        '
        'web_KeyNumR32
        '
        Me.web_KeyNumR32.HeaderText = "ＷＥＢ_登録番号"
        Me.web_KeyNumR32.Name = "web_KeyNumR32"
        Me.web_KeyNumR32.ReadOnly = True
        Me.web_KeyNumR32.Visible = False
        '
        'web_MnoR32
        '
        Me.web_MnoR32.HeaderText = "ＷＥＢ_電子番号"
        Me.web_MnoR32.Name = "web_MnoR32"
        Me.web_MnoR32.ReadOnly = True
        Me.web_MnoR32.Visible = False
        '
        'dt_AutoNumR32
        '
        Me.dt_AutoNumR32.HeaderText = "DT_登録番号"
        Me.dt_AutoNumR32.Name = "dt_AutoNumR32"
        Me.dt_AutoNumR32.ReadOnly = True
        Me.dt_AutoNumR32.Visible = False
        '
        'btnUke
        '
        Me.btnUke.Enabled = False
        Me.btnUke.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnUke.Location = New System.Drawing.Point(198, 172)
        Me.btnUke.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnUke.Name = "btnUke"
        Me.btnUke.Size = New System.Drawing.Size(90, 22)
        Me.btnUke.TabIndex = 79
        Me.btnUke.Text = "確認票"
        Me.btnUke.UseVisualStyleBackColor = True
        Me.btnUke.Visible = False
        '
        'pgbMani
        '
        Me.pgbMani.Location = New System.Drawing.Point(15, 570)
        Me.pgbMani.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.pgbMani.Name = "pgbMani"
        Me.pgbMani.Size = New System.Drawing.Size(978, 36)
        Me.pgbMani.TabIndex = 81
        '
        'lblProgress
        '
        Me.lblProgress.BackColor = System.Drawing.Color.Green
        Me.lblProgress.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgress.ForeColor = System.Drawing.Color.White
        Me.lblProgress.Location = New System.Drawing.Point(15, 531)
        Me.lblProgress.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblProgress.Name = "lblProgress"
        Me.lblProgress.Size = New System.Drawing.Size(978, 36)
        Me.lblProgress.TabIndex = 82
        Me.lblProgress.Text = "タイマー表示"
        Me.lblProgress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblProgress.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 10000
        '
        'btnFind
        '
        Me.btnFind.Enabled = False
        Me.btnFind.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnFind.Location = New System.Drawing.Point(12, 172)
        Me.btnFind.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(90, 22)
        Me.btnFind.TabIndex = 83
        Me.btnFind.Text = "絞込み"
        Me.btnFind.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(291, 172)
        Me.Label9.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 20)
        Me.Label9.TabIndex = 57
        Me.Label9.Text = "有価物収集量"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmWebDownload
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.btnFind)
        Me.Controls.Add(Me.lblProgress)
        Me.Controls.Add(Me.pgbMani)
        Me.Controls.Add(Me.btnUke)
        Me.Controls.Add(Me.cmbName2)
        Me.Controls.Add(Me.cmbSSjcdR13)
        Me.Controls.Add(Me.cmbSScdR13)
        Me.Controls.Add(Me.cmbSSjcdR04)
        Me.Controls.Add(Me.cmbSScdR04)
        Me.Controls.Add(Me.cmbYun)
        Me.Controls.Add(Me.cmbTun)
        Me.Controls.Add(Me.cmbTJcd)
        Me.Controls.Add(Me.cmbTcd)
        Me.Controls.Add(Me.cmbYb)
        Me.Controls.Add(Me.cmbSun)
        Me.Controls.Add(Me.cmbSh)
        Me.Controls.Add(Me.cmbCo)
        Me.Controls.Add(Me.cmbFg)
        Me.Controls.Add(Me.cmbUn)
        Me.Controls.Add(Me.cmbMani)
        Me.Controls.Add(Me.cmbName)
        Me.Controls.Add(Me.cmbKind)
        Me.Controls.Add(Me.cmbSJcd)
        Me.Controls.Add(Me.cmbScd)
        Me.Controls.Add(Me.cmbJcd)
        Me.Controls.Add(Me.cmbHcd)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.numManiCnt)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.funcKey)
        Me.Controls.Add(Me.dgvManiR32)
        Me.Controls.Add(Me.dgvManiR02)
        Me.Controls.Add(Me.dgvManiR19)
        Me.Controls.Add(Me.dgvManiR04)
        Me.Controls.Add(Me.dgvManiR13)
        Me.Controls.Add(Me.dgvManiR05)
        Me.Controls.Add(Me.dgvManiR06)
        Me.Controls.Add(Me.dgvManiR08)
        Me.Controls.Add(Me.dgvManiE01)
        Me.Controls.Add(Me.chkValuables)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.dgvManiR18)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1024, 700)
        Me.Name = "frmWebDownload"
        Me.Text = WEBDOWN_MSG_TITLE
        CType(Me.dgvManiR18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvManiR02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvManiR19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvManiR04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvManiR13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvManiR05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvManiR06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvManiR08, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.edtEdiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbEdiCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.edtMnos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAutoSh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbUpdate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMnoe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMnos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFindItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteMdatee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteMdates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numManiCnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbHcd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbJcd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbScd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSJcd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbKind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbMani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbUn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvManiE01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbYb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTcd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTJcd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbYun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSScdR04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSSjcdR04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSSjcdR13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSScdR13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvManiR32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
