<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWebSetting
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするのに使用します。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWebSetting))
        Me.Container1 = New GrapeCity.Win.Input.Container()
        Me.rdoSetuzokuOff = New System.Windows.Forms.RadioButton()
        Me.rdoSetuzokuOn = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Container2 = New GrapeCity.Win.Input.Container()
        Me.rdoTuushinOff = New System.Windows.Forms.RadioButton()
        Me.rdoTuushinOn = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Container3 = New GrapeCity.Win.Input.Container()
        Me.rdoComputerOff = New System.Windows.Forms.RadioButton()
        Me.rdoComputerOn = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Container4 = New GrapeCity.Win.Input.Container()
        Me.rdoSmsidOff = New System.Windows.Forms.RadioButton()
        Me.rdoSmsidOn = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Container5 = New GrapeCity.Win.Input.Container()
        Me.rdoFtpOff = New System.Windows.Forms.RadioButton()
        Me.rdoFtpOn = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.chkFtpRemove = New System.Windows.Forms.CheckBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.Container6 = New GrapeCity.Win.Input.Container()
        Me.rdoSystemOff = New System.Windows.Forms.RadioButton()
        Me.rdoSystemOn = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Container7 = New GrapeCity.Win.Input.Container()
        Me.rbnLogOff = New System.Windows.Forms.RadioButton()
        Me.rbnLogOn = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Container8 = New GrapeCity.Win.Input.Container()
        Me.rbnRealOff = New System.Windows.Forms.RadioButton()
        Me.rbnRealOn = New System.Windows.Forms.RadioButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Container9 = New GrapeCity.Win.Input.Container()
        Me.edtJwnetKind = New GrapeCity.Win.Input.Edit()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Container10 = New GrapeCity.Win.Input.Container()
        Me.rbnLastOff = New System.Windows.Forms.RadioButton()
        Me.rbnLastOn = New System.Windows.Forms.RadioButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Container11 = New GrapeCity.Win.Input.Container()
        Me.rbnTransOff = New System.Windows.Forms.RadioButton()
        Me.rbnTransOn = New System.Windows.Forms.RadioButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.rbnVersion = New System.Windows.Forms.RadioButton()
        Me.Container1.SuspendLayout()
        Me.Container2.SuspendLayout()
        Me.Container3.SuspendLayout()
        Me.Container4.SuspendLayout()
        Me.Container5.SuspendLayout()
        Me.Container6.SuspendLayout()
        Me.Container7.SuspendLayout()
        Me.Container8.SuspendLayout()
        Me.Container9.SuspendLayout()
        CType(Me.edtJwnetKind, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Container10.SuspendLayout()
        Me.Container11.SuspendLayout()
        Me.SuspendLayout()
        '
        'Container1
        '
        Me.Container1.Controls.Add(Me.rdoSetuzokuOff)
        Me.Container1.Controls.Add(Me.rdoSetuzokuOn)
        Me.Container1.Controls.Add(Me.Label1)
        Me.Container1.Location = New System.Drawing.Point(12, 12)
        Me.Container1.Name = "Container1"
        Me.Container1.Size = New System.Drawing.Size(426, 32)
        Me.Container1.TabIndex = 0
        '
        'rdoSetuzokuOff
        '
        Me.rdoSetuzokuOff.Checked = True
        Me.rdoSetuzokuOff.Location = New System.Drawing.Point(274, 6)
        Me.rdoSetuzokuOff.Name = "rdoSetuzokuOff"
        Me.rdoSetuzokuOff.Size = New System.Drawing.Size(140, 20)
        Me.rdoSetuzokuOff.TabIndex = 5
        Me.rdoSetuzokuOff.TabStop = True
        Me.rdoSetuzokuOff.Text = "ＯＦＦ"
        Me.rdoSetuzokuOff.UseVisualStyleBackColor = True
        '
        'rdoSetuzokuOn
        '
        Me.rdoSetuzokuOn.Location = New System.Drawing.Point(128, 6)
        Me.rdoSetuzokuOn.Name = "rdoSetuzokuOn"
        Me.rdoSetuzokuOn.Size = New System.Drawing.Size(140, 20)
        Me.rdoSetuzokuOn.TabIndex = 4
        Me.rdoSetuzokuOn.Text = "ＯＮ"
        Me.rdoSetuzokuOn.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(9, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 20)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "接続（ネット）"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Container2
        '
        Me.Container2.Controls.Add(Me.rdoTuushinOff)
        Me.Container2.Controls.Add(Me.rdoTuushinOn)
        Me.Container2.Controls.Add(Me.Label2)
        Me.Container2.Location = New System.Drawing.Point(12, 50)
        Me.Container2.Name = "Container2"
        Me.Container2.Size = New System.Drawing.Size(426, 32)
        Me.Container2.TabIndex = 1
        '
        'rdoTuushinOff
        '
        Me.rdoTuushinOff.Checked = True
        Me.rdoTuushinOff.Location = New System.Drawing.Point(274, 6)
        Me.rdoTuushinOff.Name = "rdoTuushinOff"
        Me.rdoTuushinOff.Size = New System.Drawing.Size(140, 20)
        Me.rdoTuushinOff.TabIndex = 5
        Me.rdoTuushinOff.TabStop = True
        Me.rdoTuushinOff.Text = "ＯＦＦ"
        Me.rdoTuushinOff.UseVisualStyleBackColor = True
        '
        'rdoTuushinOn
        '
        Me.rdoTuushinOn.Location = New System.Drawing.Point(128, 6)
        Me.rdoTuushinOn.Name = "rdoTuushinOn"
        Me.rdoTuushinOn.Size = New System.Drawing.Size(140, 20)
        Me.rdoTuushinOn.TabIndex = 4
        Me.rdoTuushinOn.Text = "ＯＮ"
        Me.rdoTuushinOn.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(9, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 20)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "通信（Ping）"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Container3
        '
        Me.Container3.Controls.Add(Me.rdoComputerOff)
        Me.Container3.Controls.Add(Me.rdoComputerOn)
        Me.Container3.Controls.Add(Me.Label3)
        Me.Container3.Location = New System.Drawing.Point(12, 88)
        Me.Container3.Name = "Container3"
        Me.Container3.Size = New System.Drawing.Size(426, 32)
        Me.Container3.TabIndex = 2
        '
        'rdoComputerOff
        '
        Me.rdoComputerOff.Checked = True
        Me.rdoComputerOff.Location = New System.Drawing.Point(274, 6)
        Me.rdoComputerOff.Name = "rdoComputerOff"
        Me.rdoComputerOff.Size = New System.Drawing.Size(140, 20)
        Me.rdoComputerOff.TabIndex = 5
        Me.rdoComputerOff.TabStop = True
        Me.rdoComputerOff.Text = "ＯＦＦ"
        Me.rdoComputerOff.UseVisualStyleBackColor = True
        '
        'rdoComputerOn
        '
        Me.rdoComputerOn.Location = New System.Drawing.Point(128, 6)
        Me.rdoComputerOn.Name = "rdoComputerOn"
        Me.rdoComputerOn.Size = New System.Drawing.Size(140, 20)
        Me.rdoComputerOn.TabIndex = 4
        Me.rdoComputerOn.Text = "ＯＮ"
        Me.rdoComputerOn.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(9, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(113, 20)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "コンピュータ名"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Container4
        '
        Me.Container4.Controls.Add(Me.rdoSmsidOff)
        Me.Container4.Controls.Add(Me.rdoSmsidOn)
        Me.Container4.Controls.Add(Me.Label4)
        Me.Container4.Location = New System.Drawing.Point(12, 126)
        Me.Container4.Name = "Container4"
        Me.Container4.Size = New System.Drawing.Size(426, 32)
        Me.Container4.TabIndex = 3
        '
        'rdoSmsidOff
        '
        Me.rdoSmsidOff.Checked = True
        Me.rdoSmsidOff.Location = New System.Drawing.Point(274, 6)
        Me.rdoSmsidOff.Name = "rdoSmsidOff"
        Me.rdoSmsidOff.Size = New System.Drawing.Size(140, 20)
        Me.rdoSmsidOff.TabIndex = 5
        Me.rdoSmsidOff.TabStop = True
        Me.rdoSmsidOff.Text = "ＯＦＦ"
        Me.rdoSmsidOff.UseVisualStyleBackColor = True
        '
        'rdoSmsidOn
        '
        Me.rdoSmsidOn.Location = New System.Drawing.Point(128, 6)
        Me.rdoSmsidOn.Name = "rdoSmsidOn"
        Me.rdoSmsidOn.Size = New System.Drawing.Size(140, 20)
        Me.rdoSmsidOn.TabIndex = 4
        Me.rdoSmsidOn.Text = "ＯＮ"
        Me.rdoSmsidOn.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(9, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(113, 20)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "ＳＭＳ_ＩＤ"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Container5
        '
        Me.Container5.Controls.Add(Me.rdoFtpOff)
        Me.Container5.Controls.Add(Me.rdoFtpOn)
        Me.Container5.Controls.Add(Me.Label5)
        Me.Container5.Location = New System.Drawing.Point(12, 164)
        Me.Container5.Name = "Container5"
        Me.Container5.Size = New System.Drawing.Size(426, 32)
        Me.Container5.TabIndex = 4
        '
        'rdoFtpOff
        '
        Me.rdoFtpOff.Checked = True
        Me.rdoFtpOff.Location = New System.Drawing.Point(274, 6)
        Me.rdoFtpOff.Name = "rdoFtpOff"
        Me.rdoFtpOff.Size = New System.Drawing.Size(140, 20)
        Me.rdoFtpOff.TabIndex = 5
        Me.rdoFtpOff.TabStop = True
        Me.rdoFtpOff.Text = "ＯＦＦ"
        Me.rdoFtpOff.UseVisualStyleBackColor = True
        '
        'rdoFtpOn
        '
        Me.rdoFtpOn.Location = New System.Drawing.Point(128, 6)
        Me.rdoFtpOn.Name = "rdoFtpOn"
        Me.rdoFtpOn.Size = New System.Drawing.Size(140, 20)
        Me.rdoFtpOn.TabIndex = 4
        Me.rdoFtpOn.Text = "ＯＮ"
        Me.rdoFtpOn.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(9, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 20)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "ＦＴＰ"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkFtpRemove
        '
        Me.chkFtpRemove.Enabled = False
        Me.chkFtpRemove.Location = New System.Drawing.Point(444, 170)
        Me.chkFtpRemove.Name = "chkFtpRemove"
        Me.chkFtpRemove.Size = New System.Drawing.Size(151, 20)
        Me.chkFtpRemove.TabIndex = 13
        Me.chkFtpRemove.Text = "ＦＴＰを利用しない"
        Me.chkFtpRemove.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(140, 452)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(140, 37)
        Me.btnOK.TabIndex = 11
        Me.btnOK.Text = "ＯＫ"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(286, 452)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(140, 37)
        Me.btnCancel.TabIndex = 12
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'Container6
        '
        Me.Container6.Controls.Add(Me.rdoSystemOff)
        Me.Container6.Controls.Add(Me.rdoSystemOn)
        Me.Container6.Controls.Add(Me.Label6)
        Me.Container6.Location = New System.Drawing.Point(12, 202)
        Me.Container6.Name = "Container6"
        Me.Container6.Size = New System.Drawing.Size(426, 32)
        Me.Container6.TabIndex = 5
        '
        'rdoSystemOff
        '
        Me.rdoSystemOff.Checked = True
        Me.rdoSystemOff.Location = New System.Drawing.Point(274, 6)
        Me.rdoSystemOff.Name = "rdoSystemOff"
        Me.rdoSystemOff.Size = New System.Drawing.Size(140, 20)
        Me.rdoSystemOff.TabIndex = 5
        Me.rdoSystemOff.TabStop = True
        Me.rdoSystemOff.Text = "ＯＦＦ"
        Me.rdoSystemOff.UseVisualStyleBackColor = True
        '
        'rdoSystemOn
        '
        Me.rdoSystemOn.Location = New System.Drawing.Point(128, 6)
        Me.rdoSystemOn.Name = "rdoSystemOn"
        Me.rdoSystemOn.Size = New System.Drawing.Size(140, 20)
        Me.rdoSystemOn.TabIndex = 4
        Me.rdoSystemOn.Text = "ＯＮ"
        Me.rdoSystemOn.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(9, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(113, 20)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "システム利用可"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Container7
        '
        Me.Container7.Controls.Add(Me.rbnLogOff)
        Me.Container7.Controls.Add(Me.rbnLogOn)
        Me.Container7.Controls.Add(Me.Label7)
        Me.Container7.Location = New System.Drawing.Point(12, 240)
        Me.Container7.Name = "Container7"
        Me.Container7.Size = New System.Drawing.Size(426, 32)
        Me.Container7.TabIndex = 6
        '
        'rbnLogOff
        '
        Me.rbnLogOff.Checked = True
        Me.rbnLogOff.Location = New System.Drawing.Point(274, 6)
        Me.rbnLogOff.Name = "rbnLogOff"
        Me.rbnLogOff.Size = New System.Drawing.Size(140, 20)
        Me.rbnLogOff.TabIndex = 5
        Me.rbnLogOff.TabStop = True
        Me.rbnLogOff.Text = "ＯＦＦ"
        Me.rbnLogOff.UseVisualStyleBackColor = True
        '
        'rbnLogOn
        '
        Me.rbnLogOn.Location = New System.Drawing.Point(128, 6)
        Me.rbnLogOn.Name = "rbnLogOn"
        Me.rbnLogOn.Size = New System.Drawing.Size(140, 20)
        Me.rbnLogOn.TabIndex = 4
        Me.rbnLogOn.Text = "ＯＮ"
        Me.rbnLogOn.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(9, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(113, 20)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "ログ出力"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Container8
        '
        Me.Container8.Controls.Add(Me.rbnRealOff)
        Me.Container8.Controls.Add(Me.rbnRealOn)
        Me.Container8.Controls.Add(Me.Label8)
        Me.Container8.Location = New System.Drawing.Point(12, 278)
        Me.Container8.Name = "Container8"
        Me.Container8.Size = New System.Drawing.Size(426, 32)
        Me.Container8.TabIndex = 7
        '
        'rbnRealOff
        '
        Me.rbnRealOff.Checked = True
        Me.rbnRealOff.Location = New System.Drawing.Point(274, 6)
        Me.rbnRealOff.Name = "rbnRealOff"
        Me.rbnRealOff.Size = New System.Drawing.Size(140, 20)
        Me.rbnRealOff.TabIndex = 5
        Me.rbnRealOff.TabStop = True
        Me.rbnRealOff.Text = "ＯＦＦ"
        Me.rbnRealOff.UseVisualStyleBackColor = True
        '
        'rbnRealOn
        '
        Me.rbnRealOn.Location = New System.Drawing.Point(128, 6)
        Me.rbnRealOn.Name = "rbnRealOn"
        Me.rbnRealOn.Size = New System.Drawing.Size(140, 20)
        Me.rbnRealOn.TabIndex = 4
        Me.rbnRealOn.Text = "ＯＮ"
        Me.rbnRealOn.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(9, 6)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(113, 20)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "リアルタイム送信"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Container9
        '
        Me.Container9.Controls.Add(Me.edtJwnetKind)
        Me.Container9.Controls.Add(Me.Label9)
        Me.Container9.Location = New System.Drawing.Point(12, 316)
        Me.Container9.Name = "Container9"
        Me.Container9.Size = New System.Drawing.Size(426, 32)
        Me.Container9.TabIndex = 8
        '
        'edtJwnetKind
        '
        Me.edtJwnetKind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.edtJwnetKind.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Single]
        Me.edtJwnetKind.DisabledBackColor = System.Drawing.Color.White
        Me.edtJwnetKind.DisabledForeColor = System.Drawing.Color.Black
        Me.edtJwnetKind.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.edtJwnetKind.Location = New System.Drawing.Point(128, 6)
        Me.edtJwnetKind.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.edtJwnetKind.Name = "edtJwnetKind"
        Me.edtJwnetKind.ShowContextMenu = False
        Me.edtJwnetKind.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.edtJwnetKind.Size = New System.Drawing.Size(286, 20)
        Me.edtJwnetKind.TabIndex = 4
        Me.edtJwnetKind.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.edtJwnetKind.TextMargins = New GrapeCity.Win.Input.Margins(5, 1, 1, 1)
        Me.edtJwnetKind.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(9, 6)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(113, 20)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "建設系コード"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Container10
        '
        Me.Container10.Controls.Add(Me.rbnLastOff)
        Me.Container10.Controls.Add(Me.rbnLastOn)
        Me.Container10.Controls.Add(Me.Label10)
        Me.Container10.Location = New System.Drawing.Point(12, 354)
        Me.Container10.Name = "Container10"
        Me.Container10.Size = New System.Drawing.Size(426, 32)
        Me.Container10.TabIndex = 9
        '
        'rbnLastOff
        '
        Me.rbnLastOff.Checked = True
        Me.rbnLastOff.Location = New System.Drawing.Point(274, 6)
        Me.rbnLastOff.Name = "rbnLastOff"
        Me.rbnLastOff.Size = New System.Drawing.Size(140, 20)
        Me.rbnLastOff.TabIndex = 5
        Me.rbnLastOff.TabStop = True
        Me.rbnLastOff.Text = "ＯＦＦ"
        Me.rbnLastOff.UseVisualStyleBackColor = True
        '
        'rbnLastOn
        '
        Me.rbnLastOn.Location = New System.Drawing.Point(128, 6)
        Me.rbnLastOn.Name = "rbnLastOn"
        Me.rbnLastOn.Size = New System.Drawing.Size(140, 20)
        Me.rbnLastOn.TabIndex = 4
        Me.rbnLastOn.Text = "ＯＮ"
        Me.rbnLastOn.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(9, 6)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(113, 20)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "最終処分を手入力"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Container11
        '
        Me.Container11.Controls.Add(Me.rbnVersion)
        Me.Container11.Controls.Add(Me.rbnTransOff)
        Me.Container11.Controls.Add(Me.rbnTransOn)
        Me.Container11.Controls.Add(Me.Label11)
        Me.Container11.Location = New System.Drawing.Point(12, 392)
        Me.Container11.Name = "Container11"
        Me.Container11.Size = New System.Drawing.Size(583, 32)
        Me.Container11.TabIndex = 10
        '
        'rbnTransOff
        '
        Me.rbnTransOff.Checked = True
        Me.rbnTransOff.Location = New System.Drawing.Point(274, 6)
        Me.rbnTransOff.Name = "rbnTransOff"
        Me.rbnTransOff.Size = New System.Drawing.Size(140, 20)
        Me.rbnTransOff.TabIndex = 5
        Me.rbnTransOff.Text = "ＯＦＦ"
        Me.rbnTransOff.UseVisualStyleBackColor = True
        '
        'rbnTransOn
        '
        Me.rbnTransOn.Location = New System.Drawing.Point(128, 6)
        Me.rbnTransOn.Name = "rbnTransOn"
        Me.rbnTransOn.Size = New System.Drawing.Size(140, 20)
        Me.rbnTransOn.TabIndex = 4
        Me.rbnTransOn.Text = "ＯＮ"
        Me.rbnTransOn.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(9, 6)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(113, 20)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "トランザクション"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rbnVersion
        '
        Me.rbnVersion.Location = New System.Drawing.Point(420, 6)
        Me.rbnVersion.Name = "rbnVersion"
        Me.rbnVersion.Size = New System.Drawing.Size(140, 20)
        Me.rbnVersion.TabIndex = 6
        Me.rbnVersion.Text = "バージョンチェック"
        Me.rbnVersion.UseVisualStyleBackColor = True
        '
        'frmWebSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(632, 501)
        Me.Controls.Add(Me.Container11)
        Me.Controls.Add(Me.Container10)
        Me.Controls.Add(Me.Container9)
        Me.Controls.Add(Me.Container8)
        Me.Controls.Add(Me.Container7)
        Me.Controls.Add(Me.Container6)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.chkFtpRemove)
        Me.Controls.Add(Me.Container5)
        Me.Controls.Add(Me.Container4)
        Me.Controls.Add(Me.Container3)
        Me.Controls.Add(Me.Container2)
        Me.Controls.Add(Me.Container1)
        Me.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWebSetting"
        Me.Text = "ＡＳＰ設定"
        Me.Container1.ResumeLayout(False)
        Me.Container2.ResumeLayout(False)
        Me.Container3.ResumeLayout(False)
        Me.Container4.ResumeLayout(False)
        Me.Container5.ResumeLayout(False)
        Me.Container6.ResumeLayout(False)
        Me.Container7.ResumeLayout(False)
        Me.Container8.ResumeLayout(False)
        Me.Container9.ResumeLayout(False)
        CType(Me.edtJwnetKind, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Container10.ResumeLayout(False)
        Me.Container11.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Container1 As GrapeCity.Win.Input.Container
    Friend WithEvents rdoSetuzokuOff As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSetuzokuOn As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Container2 As GrapeCity.Win.Input.Container
    Friend WithEvents rdoTuushinOff As System.Windows.Forms.RadioButton
    Friend WithEvents rdoTuushinOn As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Container3 As GrapeCity.Win.Input.Container
    Friend WithEvents rdoComputerOff As System.Windows.Forms.RadioButton
    Friend WithEvents rdoComputerOn As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Container4 As GrapeCity.Win.Input.Container
    Friend WithEvents rdoSmsidOff As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSmsidOn As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Container5 As GrapeCity.Win.Input.Container
    Friend WithEvents rdoFtpOff As System.Windows.Forms.RadioButton
    Friend WithEvents rdoFtpOn As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents chkFtpRemove As System.Windows.Forms.CheckBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Container6 As GrapeCity.Win.Input.Container
    Friend WithEvents rdoSystemOff As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSystemOn As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Container7 As GrapeCity.Win.Input.Container
    Friend WithEvents rbnLogOff As System.Windows.Forms.RadioButton
    Friend WithEvents rbnLogOn As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Container8 As GrapeCity.Win.Input.Container
    Friend WithEvents rbnRealOff As System.Windows.Forms.RadioButton
    Friend WithEvents rbnRealOn As System.Windows.Forms.RadioButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Container9 As GrapeCity.Win.Input.Container
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents edtJwnetKind As GrapeCity.Win.Input.Edit
    Friend WithEvents Container10 As GrapeCity.Win.Input.Container
    Friend WithEvents rbnLastOff As System.Windows.Forms.RadioButton
    Friend WithEvents rbnLastOn As System.Windows.Forms.RadioButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Container11 As GrapeCity.Win.Input.Container
    Friend WithEvents rbnTransOff As System.Windows.Forms.RadioButton
    Friend WithEvents rbnTransOn As System.Windows.Forms.RadioButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents rbnVersion As System.Windows.Forms.RadioButton
End Class
