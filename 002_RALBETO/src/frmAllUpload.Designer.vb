<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAllUpload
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAllUpload))
        Me.pgbSub = New System.Windows.Forms.ProgressBar()
        Me.pgbMain = New System.Windows.Forms.ProgressBar()
        Me.lblSub = New System.Windows.Forms.Label()
        Me.LblMain = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnRun = New System.Windows.Forms.Button()
        Me.chkM01 = New System.Windows.Forms.CheckBox()
        Me.chkM02 = New System.Windows.Forms.CheckBox()
        Me.chkM04 = New System.Windows.Forms.CheckBox()
        Me.chkM03 = New System.Windows.Forms.CheckBox()
        Me.chkM06 = New System.Windows.Forms.CheckBox()
        Me.chkM05 = New System.Windows.Forms.CheckBox()
        Me.chkM12 = New System.Windows.Forms.CheckBox()
        Me.chkM11 = New System.Windows.Forms.CheckBox()
        Me.chkM101 = New System.Windows.Forms.CheckBox()
        Me.chkM10 = New System.Windows.Forms.CheckBox()
        Me.chkM06no = New System.Windows.Forms.CheckBox()
        Me.chkM03no = New System.Windows.Forms.CheckBox()
        Me.chkMcar = New System.Windows.Forms.CheckBox()
        Me.chkM19 = New System.Windows.Forms.CheckBox()
        Me.chkM17 = New System.Windows.Forms.CheckBox()
        Me.chkM14 = New System.Windows.Forms.CheckBox()
        Me.chkM131 = New System.Windows.Forms.CheckBox()
        Me.chkM13 = New System.Windows.Forms.CheckBox()
        Me.chkM05tanto = New System.Windows.Forms.CheckBox()
        Me.chkM01tanto = New System.Windows.Forms.CheckBox()
        Me.chkBtanto = New System.Windows.Forms.CheckBox()
        Me.chkBsec = New System.Windows.Forms.CheckBox()
        Me.chkMPerson = New System.Windows.Forms.CheckBox()
        Me.chkMcarKind = New System.Windows.Forms.CheckBox()
        Me.chkM102 = New System.Windows.Forms.CheckBox()
        Me.btnAlloff = New System.Windows.Forms.Button()
        Me.btnAllon = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'pgbSub
        '
        Me.pgbSub.Location = New System.Drawing.Point(12, 269)
        Me.pgbSub.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.pgbSub.Name = "pgbSub"
        Me.pgbSub.Size = New System.Drawing.Size(738, 20)
        Me.pgbSub.TabIndex = 30
        '
        'pgbMain
        '
        Me.pgbMain.Location = New System.Drawing.Point(12, 223)
        Me.pgbMain.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.pgbMain.Name = "pgbMain"
        Me.pgbMain.Size = New System.Drawing.Size(738, 20)
        Me.pgbMain.TabIndex = 28
        '
        'lblSub
        '
        Me.lblSub.Location = New System.Drawing.Point(12, 246)
        Me.lblSub.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblSub.Name = "lblSub"
        Me.lblSub.Size = New System.Drawing.Size(738, 20)
        Me.lblSub.TabIndex = 29
        Me.lblSub.Text = "Label2"
        Me.lblSub.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblMain
        '
        Me.LblMain.Location = New System.Drawing.Point(12, 200)
        Me.LblMain.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.LblMain.Name = "LblMain"
        Me.LblMain.Size = New System.Drawing.Size(738, 20)
        Me.LblMain.TabIndex = 27
        Me.LblMain.Text = "Label1"
        Me.LblMain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnClose.Location = New System.Drawing.Point(660, 326)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 30)
        Me.btnClose.TabIndex = 32
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnRun
        '
        Me.btnRun.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnRun.Location = New System.Drawing.Point(567, 326)
        Me.btnRun.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnRun.Name = "btnRun"
        Me.btnRun.Size = New System.Drawing.Size(90, 30)
        Me.btnRun.TabIndex = 31
        Me.btnRun.Text = "実行"
        Me.btnRun.UseVisualStyleBackColor = True
        '
        'chkM01
        '
        Me.chkM01.BackColor = System.Drawing.SystemColors.Control
        Me.chkM01.Checked = True
        Me.chkM01.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkM01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkM01.Location = New System.Drawing.Point(15, 45)
        Me.chkM01.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.chkM01.Name = "chkM01"
        Me.chkM01.Size = New System.Drawing.Size(120, 20)
        Me.chkM01.TabIndex = 2
        Me.chkM01.Text = "排出事業者"
        Me.chkM01.UseVisualStyleBackColor = False
        '
        'chkM02
        '
        Me.chkM02.Checked = True
        Me.chkM02.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkM02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkM02.Location = New System.Drawing.Point(138, 45)
        Me.chkM02.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.chkM02.Name = "chkM02"
        Me.chkM02.Size = New System.Drawing.Size(120, 20)
        Me.chkM02.TabIndex = 3
        Me.chkM02.Text = "排出事業場"
        Me.chkM02.UseVisualStyleBackColor = True
        '
        'chkM04
        '
        Me.chkM04.Checked = True
        Me.chkM04.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkM04.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkM04.Location = New System.Drawing.Point(384, 45)
        Me.chkM04.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.chkM04.Name = "chkM04"
        Me.chkM04.Size = New System.Drawing.Size(120, 20)
        Me.chkM04.TabIndex = 5
        Me.chkM04.Text = "積替保管場所"
        Me.chkM04.UseVisualStyleBackColor = True
        '
        'chkM03
        '
        Me.chkM03.Checked = True
        Me.chkM03.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkM03.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkM03.Location = New System.Drawing.Point(261, 45)
        Me.chkM03.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.chkM03.Name = "chkM03"
        Me.chkM03.Size = New System.Drawing.Size(120, 20)
        Me.chkM03.TabIndex = 4
        Me.chkM03.Text = "運搬受託者"
        Me.chkM03.UseVisualStyleBackColor = True
        '
        'chkM06
        '
        Me.chkM06.Checked = True
        Me.chkM06.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkM06.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkM06.Location = New System.Drawing.Point(630, 45)
        Me.chkM06.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.chkM06.Name = "chkM06"
        Me.chkM06.Size = New System.Drawing.Size(120, 20)
        Me.chkM06.TabIndex = 7
        Me.chkM06.Text = "処分場"
        Me.chkM06.UseVisualStyleBackColor = True
        '
        'chkM05
        '
        Me.chkM05.Checked = True
        Me.chkM05.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkM05.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkM05.Location = New System.Drawing.Point(507, 45)
        Me.chkM05.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.chkM05.Name = "chkM05"
        Me.chkM05.Size = New System.Drawing.Size(120, 20)
        Me.chkM05.TabIndex = 6
        Me.chkM05.Text = "処分受託者"
        Me.chkM05.UseVisualStyleBackColor = True
        '
        'chkM12
        '
        Me.chkM12.Checked = True
        Me.chkM12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkM12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkM12.Location = New System.Drawing.Point(15, 91)
        Me.chkM12.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.chkM12.Name = "chkM12"
        Me.chkM12.Size = New System.Drawing.Size(120, 20)
        Me.chkM12.TabIndex = 14
        Me.chkM12.Text = "単位"
        Me.chkM12.UseVisualStyleBackColor = True
        '
        'chkM11
        '
        Me.chkM11.Checked = True
        Me.chkM11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkM11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkM11.Location = New System.Drawing.Point(630, 68)
        Me.chkM11.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.chkM11.Name = "chkM11"
        Me.chkM11.Size = New System.Drawing.Size(120, 20)
        Me.chkM11.TabIndex = 13
        Me.chkM11.Text = "荷姿"
        Me.chkM11.UseVisualStyleBackColor = True
        '
        'chkM101
        '
        Me.chkM101.Checked = True
        Me.chkM101.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkM101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkM101.Location = New System.Drawing.Point(384, 68)
        Me.chkM101.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.chkM101.Name = "chkM101"
        Me.chkM101.Size = New System.Drawing.Size(120, 20)
        Me.chkM101.TabIndex = 11
        Me.chkM101.Text = "廃棄物種類"
        Me.chkM101.UseVisualStyleBackColor = True
        '
        'chkM10
        '
        Me.chkM10.Checked = True
        Me.chkM10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkM10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkM10.Location = New System.Drawing.Point(261, 68)
        Me.chkM10.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.chkM10.Name = "chkM10"
        Me.chkM10.Size = New System.Drawing.Size(120, 20)
        Me.chkM10.TabIndex = 10
        Me.chkM10.Text = "マニ廃棄物種類"
        Me.chkM10.UseVisualStyleBackColor = True
        '
        'chkM06no
        '
        Me.chkM06no.Checked = True
        Me.chkM06no.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkM06no.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkM06no.Location = New System.Drawing.Point(138, 68)
        Me.chkM06no.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.chkM06no.Name = "chkM06no"
        Me.chkM06no.Size = New System.Drawing.Size(120, 20)
        Me.chkM06no.TabIndex = 9
        Me.chkM06no.Text = "処分許可番号"
        Me.chkM06no.UseVisualStyleBackColor = True
        '
        'chkM03no
        '
        Me.chkM03no.Checked = True
        Me.chkM03no.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkM03no.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkM03no.Location = New System.Drawing.Point(15, 68)
        Me.chkM03no.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.chkM03no.Name = "chkM03no"
        Me.chkM03no.Size = New System.Drawing.Size(120, 20)
        Me.chkM03no.TabIndex = 8
        Me.chkM03no.Text = "運搬許可番号"
        Me.chkM03no.UseVisualStyleBackColor = True
        '
        'chkMcar
        '
        Me.chkMcar.Checked = True
        Me.chkMcar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMcar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkMcar.Location = New System.Drawing.Point(15, 114)
        Me.chkMcar.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.chkMcar.Name = "chkMcar"
        Me.chkMcar.Size = New System.Drawing.Size(120, 20)
        Me.chkMcar.TabIndex = 20
        Me.chkMcar.Text = "車両"
        Me.chkMcar.UseVisualStyleBackColor = True
        '
        'chkM19
        '
        Me.chkM19.Checked = True
        Me.chkM19.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkM19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkM19.Location = New System.Drawing.Point(630, 91)
        Me.chkM19.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.chkM19.Name = "chkM19"
        Me.chkM19.Size = New System.Drawing.Size(120, 20)
        Me.chkM19.TabIndex = 19
        Me.chkM19.Text = "形状"
        Me.chkM19.UseVisualStyleBackColor = True
        '
        'chkM17
        '
        Me.chkM17.Checked = True
        Me.chkM17.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkM17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkM17.Location = New System.Drawing.Point(507, 91)
        Me.chkM17.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.chkM17.Name = "chkM17"
        Me.chkM17.Size = New System.Drawing.Size(120, 20)
        Me.chkM17.TabIndex = 18
        Me.chkM17.Text = "有害物質"
        Me.chkM17.UseVisualStyleBackColor = True
        '
        'chkM14
        '
        Me.chkM14.Checked = True
        Me.chkM14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkM14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkM14.Location = New System.Drawing.Point(384, 91)
        Me.chkM14.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.chkM14.Name = "chkM14"
        Me.chkM14.Size = New System.Drawing.Size(120, 20)
        Me.chkM14.TabIndex = 17
        Me.chkM14.Text = "地区"
        Me.chkM14.UseVisualStyleBackColor = True
        '
        'chkM131
        '
        Me.chkM131.Checked = True
        Me.chkM131.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkM131.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkM131.Location = New System.Drawing.Point(261, 91)
        Me.chkM131.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.chkM131.Name = "chkM131"
        Me.chkM131.Size = New System.Drawing.Size(120, 20)
        Me.chkM131.TabIndex = 16
        Me.chkM131.Text = "処理方法"
        Me.chkM131.UseVisualStyleBackColor = True
        '
        'chkM13
        '
        Me.chkM13.Checked = True
        Me.chkM13.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkM13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkM13.Location = New System.Drawing.Point(138, 91)
        Me.chkM13.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.chkM13.Name = "chkM13"
        Me.chkM13.Size = New System.Drawing.Size(120, 20)
        Me.chkM13.TabIndex = 15
        Me.chkM13.Text = "処理区分"
        Me.chkM13.UseVisualStyleBackColor = True
        '
        'chkM05tanto
        '
        Me.chkM05tanto.Checked = True
        Me.chkM05tanto.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkM05tanto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkM05tanto.Location = New System.Drawing.Point(15, 137)
        Me.chkM05tanto.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.chkM05tanto.Name = "chkM05tanto"
        Me.chkM05tanto.Size = New System.Drawing.Size(120, 20)
        Me.chkM05tanto.TabIndex = 26
        Me.chkM05tanto.Text = "処分担当者"
        Me.chkM05tanto.UseVisualStyleBackColor = True
        '
        'chkM01tanto
        '
        Me.chkM01tanto.Checked = True
        Me.chkM01tanto.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkM01tanto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkM01tanto.Location = New System.Drawing.Point(630, 114)
        Me.chkM01tanto.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.chkM01tanto.Name = "chkM01tanto"
        Me.chkM01tanto.Size = New System.Drawing.Size(120, 20)
        Me.chkM01tanto.TabIndex = 25
        Me.chkM01tanto.Text = "排出担当者"
        Me.chkM01tanto.UseVisualStyleBackColor = True
        '
        'chkBtanto
        '
        Me.chkBtanto.Checked = True
        Me.chkBtanto.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkBtanto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBtanto.Location = New System.Drawing.Point(507, 114)
        Me.chkBtanto.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.chkBtanto.Name = "chkBtanto"
        Me.chkBtanto.Size = New System.Drawing.Size(120, 20)
        Me.chkBtanto.TabIndex = 24
        Me.chkBtanto.Text = "社員"
        Me.chkBtanto.UseVisualStyleBackColor = True
        '
        'chkBsec
        '
        Me.chkBsec.Checked = True
        Me.chkBsec.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkBsec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBsec.Location = New System.Drawing.Point(384, 114)
        Me.chkBsec.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.chkBsec.Name = "chkBsec"
        Me.chkBsec.Size = New System.Drawing.Size(120, 20)
        Me.chkBsec.TabIndex = 23
        Me.chkBsec.Text = "部門"
        Me.chkBsec.UseVisualStyleBackColor = True
        '
        'chkMPerson
        '
        Me.chkMPerson.Checked = True
        Me.chkMPerson.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMPerson.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkMPerson.Location = New System.Drawing.Point(261, 114)
        Me.chkMPerson.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.chkMPerson.Name = "chkMPerson"
        Me.chkMPerson.Size = New System.Drawing.Size(120, 20)
        Me.chkMPerson.TabIndex = 22
        Me.chkMPerson.Text = "運搬担当者"
        Me.chkMPerson.UseVisualStyleBackColor = True
        '
        'chkMcarKind
        '
        Me.chkMcarKind.Checked = True
        Me.chkMcarKind.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMcarKind.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkMcarKind.Location = New System.Drawing.Point(138, 114)
        Me.chkMcarKind.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.chkMcarKind.Name = "chkMcarKind"
        Me.chkMcarKind.Size = New System.Drawing.Size(120, 20)
        Me.chkMcarKind.TabIndex = 21
        Me.chkMcarKind.Text = "車種"
        Me.chkMcarKind.UseVisualStyleBackColor = True
        '
        'chkM102
        '
        Me.chkM102.Checked = True
        Me.chkM102.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkM102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkM102.Location = New System.Drawing.Point(507, 68)
        Me.chkM102.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.chkM102.Name = "chkM102"
        Me.chkM102.Size = New System.Drawing.Size(120, 20)
        Me.chkM102.TabIndex = 12
        Me.chkM102.Text = "廃棄物名称"
        Me.chkM102.UseVisualStyleBackColor = True
        '
        'btnAlloff
        '
        Me.btnAlloff.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnAlloff.Location = New System.Drawing.Point(660, 12)
        Me.btnAlloff.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnAlloff.Name = "btnAlloff"
        Me.btnAlloff.Size = New System.Drawing.Size(90, 30)
        Me.btnAlloff.TabIndex = 1
        Me.btnAlloff.Text = "全解除"
        Me.btnAlloff.UseVisualStyleBackColor = True
        '
        'btnAllon
        '
        Me.btnAllon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnAllon.Location = New System.Drawing.Point(567, 12)
        Me.btnAllon.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnAllon.Name = "btnAllon"
        Me.btnAllon.Size = New System.Drawing.Size(90, 30)
        Me.btnAllon.TabIndex = 0
        Me.btnAllon.Text = "全選択"
        Me.btnAllon.UseVisualStyleBackColor = True
        '
        'frmAllUpload
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(759, 361)
        Me.Controls.Add(Me.btnAlloff)
        Me.Controls.Add(Me.btnAllon)
        Me.Controls.Add(Me.chkM102)
        Me.Controls.Add(Me.chkM05tanto)
        Me.Controls.Add(Me.chkM01tanto)
        Me.Controls.Add(Me.chkBtanto)
        Me.Controls.Add(Me.chkBsec)
        Me.Controls.Add(Me.chkMPerson)
        Me.Controls.Add(Me.chkMcarKind)
        Me.Controls.Add(Me.chkMcar)
        Me.Controls.Add(Me.chkM19)
        Me.Controls.Add(Me.chkM17)
        Me.Controls.Add(Me.chkM14)
        Me.Controls.Add(Me.chkM131)
        Me.Controls.Add(Me.chkM13)
        Me.Controls.Add(Me.chkM12)
        Me.Controls.Add(Me.chkM11)
        Me.Controls.Add(Me.chkM101)
        Me.Controls.Add(Me.chkM10)
        Me.Controls.Add(Me.chkM06no)
        Me.Controls.Add(Me.chkM03no)
        Me.Controls.Add(Me.chkM06)
        Me.Controls.Add(Me.chkM05)
        Me.Controls.Add(Me.chkM04)
        Me.Controls.Add(Me.chkM03)
        Me.Controls.Add(Me.chkM02)
        Me.Controls.Add(Me.chkM01)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnRun)
        Me.Controls.Add(Me.pgbSub)
        Me.Controls.Add(Me.pgbMain)
        Me.Controls.Add(Me.lblSub)
        Me.Controls.Add(Me.LblMain)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(775, 400)
        Me.Name = "frmAllUpload"
        Me.Text = "ＡＳＰ一括アップロード"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pgbSub As System.Windows.Forms.ProgressBar
    Friend WithEvents pgbMain As System.Windows.Forms.ProgressBar
    Friend WithEvents lblSub As System.Windows.Forms.Label
    Friend WithEvents LblMain As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnRun As System.Windows.Forms.Button
    Friend WithEvents chkM01 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM02 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM04 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM03 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM06 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM05 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM12 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM11 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM101 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM10 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM06no As System.Windows.Forms.CheckBox
    Friend WithEvents chkM03no As System.Windows.Forms.CheckBox
    Friend WithEvents chkMcar As System.Windows.Forms.CheckBox
    Friend WithEvents chkM19 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM17 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM14 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM131 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM13 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM05tanto As System.Windows.Forms.CheckBox
    Friend WithEvents chkM01tanto As System.Windows.Forms.CheckBox
    Friend WithEvents chkBtanto As System.Windows.Forms.CheckBox
    Friend WithEvents chkBsec As System.Windows.Forms.CheckBox
    Friend WithEvents chkMPerson As System.Windows.Forms.CheckBox
    Friend WithEvents chkMcarKind As System.Windows.Forms.CheckBox
    Friend WithEvents chkM102 As System.Windows.Forms.CheckBox
    Friend WithEvents btnAlloff As System.Windows.Forms.Button
    Friend WithEvents btnAllon As System.Windows.Forms.Button
End Class
