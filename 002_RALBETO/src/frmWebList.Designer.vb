<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWebList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWebList))
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbReport = New GrapeCity.Win.Input.Combo
        Me.chkQuant = New System.Windows.Forms.CheckBox
        Me.chkPrint = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.dteTrans = New GrapeCity.Win.Input.Date
        Me.dteMdateSta = New GrapeCity.Win.Input.Date
        Me.dteMdateEnd = New GrapeCity.Win.Input.Date
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnView = New System.Windows.Forms.Button
        CType(Me.cmbReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteTrans, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteMdateSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteMdateEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(12, 12)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 20)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "帳　票"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbReport
        '
        Me.cmbReport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbReport.ControlEffect = GrapeCity.Win.Input.ControlEffect.Point
        Me.cmbReport.DescriptionAutoFit = False
        Me.cmbReport.DescriptionMember = "name"
        Me.cmbReport.DisabledBackColor = System.Drawing.Color.White
        Me.cmbReport.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbReport.DisplayMember = "name"
        Me.cmbReport.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.ShowAlways, System.Windows.Forms.FlatStyle.System)
        Me.cmbReport.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReport.DropDownWidth = 1
        Me.cmbReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.cmbReport.ItemHeight = 18
        Me.cmbReport.Location = New System.Drawing.Point(128, 12)
        Me.cmbReport.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbReport.MaxDropDownItems = 30
        Me.cmbReport.Name = "cmbReport"
        Me.cmbReport.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbReport.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbReport.ShowContextMenu = False
        Me.cmbReport.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbReport.Size = New System.Drawing.Size(221, 20)
        Me.cmbReport.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.cmbReport.TabIndex = 0
        Me.cmbReport.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.cmbReport.TextMargins = New GrapeCity.Win.Input.Margins(3, 1, 1, 1)
        Me.cmbReport.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.cmbReport.Value = CType("", String)
        '
        'chkQuant
        '
        Me.chkQuant.BackColor = System.Drawing.SystemColors.Control
        Me.chkQuant.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkQuant.Location = New System.Drawing.Point(371, 12)
        Me.chkQuant.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.chkQuant.Name = "chkQuant"
        Me.chkQuant.Size = New System.Drawing.Size(221, 20)
        Me.chkQuant.TabIndex = 5
        Me.chkQuant.Text = "廃棄物数量を確定者に固定する"
        Me.chkQuant.UseVisualStyleBackColor = False
        '
        'chkPrint
        '
        Me.chkPrint.BackColor = System.Drawing.SystemColors.Control
        Me.chkPrint.Checked = True
        Me.chkPrint.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkPrint.Location = New System.Drawing.Point(371, 35)
        Me.chkPrint.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.chkPrint.Name = "chkPrint"
        Me.chkPrint.Size = New System.Drawing.Size(221, 20)
        Me.chkPrint.TabIndex = 6
        Me.chkPrint.Text = "同じマニフェストは印刷しない"
        Me.chkPrint.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(12, 35)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 20)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "送信日"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(12, 58)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(113, 20)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "交付日"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dteTrans
        '
        Me.dteTrans.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteTrans.ControlEffect = GrapeCity.Win.Input.ControlEffect.Point
        Me.dteTrans.CursorPosition = GrapeCity.Win.Input.DateCursorPosition.Whole
        Me.dteTrans.DisabledBackColor = System.Drawing.Color.White
        Me.dteTrans.DisabledForeColor = System.Drawing.Color.Black
        Me.dteTrans.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteTrans.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.ShowAlways, System.Windows.Forms.FlatStyle.System)
        Me.dteTrans.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteTrans.DropDownCalendar.HeaderFormat = "ggg ee年 MM月"
        Me.dteTrans.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteTrans.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteTrans.DropDownCalendar.UseHeaderFormat = True
        Me.dteTrans.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.dteTrans.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteTrans.Location = New System.Drawing.Point(128, 35)
        Me.dteTrans.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dteTrans.MaxDate = New GrapeCity.Win.Input.DateTimeEx(New Date(9999, 1, 1, 0, 0, 0, 0))
        Me.dteTrans.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1900, 1, 1, 0, 0, 0, 0))
        Me.dteTrans.Name = "dteTrans"
        Me.dteTrans.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.dteTrans.ShowContextMenu = False
        Me.dteTrans.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteTrans.Size = New System.Drawing.Size(95, 20)
        Me.dteTrans.TabIndex = 1
        Me.dteTrans.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.dteTrans.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.dteTrans.Value = Nothing
        '
        'dteMdateSta
        '
        Me.dteMdateSta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteMdateSta.ControlEffect = GrapeCity.Win.Input.ControlEffect.Point
        Me.dteMdateSta.CursorPosition = GrapeCity.Win.Input.DateCursorPosition.Whole
        Me.dteMdateSta.DisabledBackColor = System.Drawing.Color.White
        Me.dteMdateSta.DisabledForeColor = System.Drawing.Color.Black
        Me.dteMdateSta.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteMdateSta.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.ShowAlways, System.Windows.Forms.FlatStyle.System)
        Me.dteMdateSta.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteMdateSta.DropDownCalendar.HeaderFormat = "ggg ee年 MM月"
        Me.dteMdateSta.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteMdateSta.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteMdateSta.DropDownCalendar.UseHeaderFormat = True
        Me.dteMdateSta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.dteMdateSta.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteMdateSta.Location = New System.Drawing.Point(128, 58)
        Me.dteMdateSta.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dteMdateSta.MaxDate = New GrapeCity.Win.Input.DateTimeEx(New Date(9999, 1, 1, 0, 0, 0, 0))
        Me.dteMdateSta.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1900, 1, 1, 0, 0, 0, 0))
        Me.dteMdateSta.Name = "dteMdateSta"
        Me.dteMdateSta.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.dteMdateSta.ShowContextMenu = False
        Me.dteMdateSta.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteMdateSta.Size = New System.Drawing.Size(95, 20)
        Me.dteMdateSta.TabIndex = 2
        Me.dteMdateSta.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.dteMdateSta.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.dteMdateSta.Value = Nothing
        '
        'dteMdateEnd
        '
        Me.dteMdateEnd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteMdateEnd.ControlEffect = GrapeCity.Win.Input.ControlEffect.Point
        Me.dteMdateEnd.CursorPosition = GrapeCity.Win.Input.DateCursorPosition.Whole
        Me.dteMdateEnd.DisabledBackColor = System.Drawing.Color.White
        Me.dteMdateEnd.DisabledForeColor = System.Drawing.Color.Black
        Me.dteMdateEnd.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteMdateEnd.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.ShowAlways, System.Windows.Forms.FlatStyle.System)
        Me.dteMdateEnd.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteMdateEnd.DropDownCalendar.HeaderFormat = "ggg ee年 MM月"
        Me.dteMdateEnd.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteMdateEnd.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteMdateEnd.DropDownCalendar.UseHeaderFormat = True
        Me.dteMdateEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.dteMdateEnd.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteMdateEnd.Location = New System.Drawing.Point(254, 58)
        Me.dteMdateEnd.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dteMdateEnd.MaxDate = New GrapeCity.Win.Input.DateTimeEx(New Date(9999, 1, 1, 0, 0, 0, 0))
        Me.dteMdateEnd.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1900, 1, 1, 0, 0, 0, 0))
        Me.dteMdateEnd.Name = "dteMdateEnd"
        Me.dteMdateEnd.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.dteMdateEnd.ShowContextMenu = False
        Me.dteMdateEnd.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteMdateEnd.Size = New System.Drawing.Size(95, 20)
        Me.dteMdateEnd.TabIndex = 4
        Me.dteMdateEnd.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.dteMdateEnd.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.dteMdateEnd.Value = Nothing
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(226, 58)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(25, 20)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "～"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnPrint
        '
        Me.btnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnPrint.Location = New System.Drawing.Point(128, 91)
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(95, 30)
        Me.btnPrint.TabIndex = 7
        Me.btnPrint.Text = "印刷"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnClose.Location = New System.Drawing.Point(324, 91)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(95, 30)
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnView
        '
        Me.btnView.Enabled = False
        Me.btnView.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnView.Location = New System.Drawing.Point(226, 91)
        Me.btnView.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(95, 30)
        Me.btnView.TabIndex = 12
        Me.btnView.Text = "表示"
        Me.btnView.UseVisualStyleBackColor = True
        '
        'frmWebList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(601, 136)
        Me.Controls.Add(Me.btnView)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.dteMdateEnd)
        Me.Controls.Add(Me.dteMdateSta)
        Me.Controls.Add(Me.dteTrans)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.chkPrint)
        Me.Controls.Add(Me.chkQuant)
        Me.Controls.Add(Me.cmbReport)
        Me.Controls.Add(Me.Label2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(617, 175)
        Me.Name = "frmWebList"
        Me.Text = "ＡＳＰ印刷設定"
        CType(Me.cmbReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteTrans, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteMdateSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteMdateEnd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbReport As GrapeCity.Win.Input.Combo
    Friend WithEvents chkQuant As System.Windows.Forms.CheckBox
    Friend WithEvents chkPrint As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dteTrans As GrapeCity.Win.Input.Date
    Friend WithEvents dteMdateSta As GrapeCity.Win.Input.Date
    Friend WithEvents dteMdateEnd As GrapeCity.Win.Input.Date
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnView As System.Windows.Forms.Button
End Class
