<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWebDataDel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWebDataDel))
        Me.Label8 = New System.Windows.Forms.Label
        Me.edtPass = New GrapeCity.Win.Input.Edit
        Me.Label7 = New System.Windows.Forms.Label
        Me.mskId = New GrapeCity.Win.Input.CharMask
        Me.btnUpdate = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.numKey = New GrapeCity.Win.Input.Number
        Me.cmbTable = New GrapeCity.Win.Input.Combo
        CType(Me.edtPass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mskId, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numKey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(62, 42)
        Me.Label8.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 20)
        Me.Label8.TabIndex = 61
        Me.Label8.Text = "パスワード"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'edtPass
        '
        Me.edtPass.AutoConvert = False
        Me.edtPass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.edtPass.DisabledBackColor = System.Drawing.Color.White
        Me.edtPass.DisabledForeColor = System.Drawing.Color.Black
        Me.edtPass.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.edtPass.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.edtPass.LengthAsByte = True
        Me.edtPass.Location = New System.Drawing.Point(165, 42)
        Me.edtPass.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.edtPass.MaxLength = 58
        Me.edtPass.Name = "edtPass"
        Me.edtPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.edtPass.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.edtPass.ShowContextMenu = False
        Me.edtPass.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.edtPass.Size = New System.Drawing.Size(120, 20)
        Me.edtPass.TabIndex = 59
        Me.edtPass.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.edtPass.TextMargins = New GrapeCity.Win.Input.Margins(5, 1, 1, 1)
        Me.edtPass.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(62, 19)
        Me.Label7.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 20)
        Me.Label7.TabIndex = 60
        Me.Label7.Text = "RALBETO_ID"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mskId
        '
        Me.mskId.AllowSpace = GrapeCity.Win.Input.AllowSpace.None
        Me.mskId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mskId.CharBoxes = New GrapeCity.Win.Input.CharBoxCollection(New GrapeCity.Win.Input.CharBox() {New GrapeCity.Win.Input.InputBox(False, New System.Drawing.Size(12, 16), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Input.CharBoxStyle.Default, New System.Windows.Forms.Padding(1, 0, 1, 0), New System.Windows.Forms.Padding(0), New GrapeCity.Win.Input.CharBoxBorder(New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue), New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue), New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue), New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue)), Nothing, Global.GrapeCity.Win.Input.AlignHorizontal.Center, Global.GrapeCity.Win.Input.AlignVertical.Middle), New GrapeCity.Win.Input.InputBox(False, New System.Drawing.Size(12, 16), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Input.CharBoxStyle.Default, New System.Windows.Forms.Padding(1, 0, 1, 0), New System.Windows.Forms.Padding(0), New GrapeCity.Win.Input.CharBoxBorder(New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue), New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue), New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue), New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue)), Nothing, Global.GrapeCity.Win.Input.AlignHorizontal.Center, Global.GrapeCity.Win.Input.AlignVertical.Middle), New GrapeCity.Win.Input.InputBox(False, New System.Drawing.Size(12, 16), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Input.CharBoxStyle.Default, New System.Windows.Forms.Padding(1, 0, 1, 0), New System.Windows.Forms.Padding(0), New GrapeCity.Win.Input.CharBoxBorder(New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue), New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue), New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue), New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue)), Nothing, Global.GrapeCity.Win.Input.AlignHorizontal.Center, Global.GrapeCity.Win.Input.AlignVertical.Middle), New GrapeCity.Win.Input.InputBox(False, New System.Drawing.Size(12, 16), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Input.CharBoxStyle.Default, New System.Windows.Forms.Padding(1, 0, 1, 0), New System.Windows.Forms.Padding(0), New GrapeCity.Win.Input.CharBoxBorder(New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue), New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue), New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue), New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue)), Nothing, Global.GrapeCity.Win.Input.AlignHorizontal.Center, Global.GrapeCity.Win.Input.AlignVertical.Middle), New GrapeCity.Win.Input.InputBox(False, New System.Drawing.Size(12, 16), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Input.CharBoxStyle.Default, New System.Windows.Forms.Padding(1, 0, 1, 0), New System.Windows.Forms.Padding(0), New GrapeCity.Win.Input.CharBoxBorder(New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue), New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue), New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue), New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue)), Nothing, Global.GrapeCity.Win.Input.AlignHorizontal.Center, Global.GrapeCity.Win.Input.AlignVertical.Middle), New GrapeCity.Win.Input.InputBox(False, New System.Drawing.Size(12, 16), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Input.CharBoxStyle.Default, New System.Windows.Forms.Padding(1, 0, 1, 0), New System.Windows.Forms.Padding(0), New GrapeCity.Win.Input.CharBoxBorder(New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue), New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue), New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue), New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue)), Nothing, Global.GrapeCity.Win.Input.AlignHorizontal.Center, Global.GrapeCity.Win.Input.AlignVertical.Middle), New GrapeCity.Win.Input.InputBox(False, New System.Drawing.Size(12, 16), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Input.CharBoxStyle.Default, New System.Windows.Forms.Padding(1, 0, 1, 0), New System.Windows.Forms.Padding(0), New GrapeCity.Win.Input.CharBoxBorder(New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue), New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue), New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue), New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue)), Nothing, Global.GrapeCity.Win.Input.AlignHorizontal.Center, Global.GrapeCity.Win.Input.AlignVertical.Middle), New GrapeCity.Win.Input.InputBox(False, New System.Drawing.Size(12, 16), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Input.CharBoxStyle.Default, New System.Windows.Forms.Padding(1, 0, 1, 0), New System.Windows.Forms.Padding(0), New GrapeCity.Win.Input.CharBoxBorder(New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue), New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue), New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue), New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue)), Nothing, Global.GrapeCity.Win.Input.AlignHorizontal.Center, Global.GrapeCity.Win.Input.AlignVertical.Middle), New GrapeCity.Win.Input.InputBox(False, New System.Drawing.Size(12, 16), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Input.CharBoxStyle.Default, New System.Windows.Forms.Padding(1, 0, 1, 0), New System.Windows.Forms.Padding(0), New GrapeCity.Win.Input.CharBoxBorder(New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue), New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue), New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue), New GrapeCity.Win.Input.Line(GrapeCity.Win.Input.LineStyle.Single, System.Drawing.Color.SteelBlue)), Nothing, Global.GrapeCity.Win.Input.AlignHorizontal.Center, Global.GrapeCity.Win.Input.AlignVertical.Middle)})
        Me.mskId.CharBoxHAlign = Global.GrapeCity.Win.Input.AlignHorizontal.Center
        Me.mskId.CharBoxMargin = New System.Windows.Forms.Padding(0)
        Me.mskId.CharBoxVAlign = Global.GrapeCity.Win.Input.AlignVertical.Middle
        Me.mskId.ControlEffect = GrapeCity.Win.Input.ControlEffect.XP
        Me.mskId.DisabledBackColor = System.Drawing.Color.White
        Me.mskId.DisabledForeColor = System.Drawing.Color.Black
        Me.mskId.ExitOnLastChar = True
        Me.mskId.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.mskId.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mskId.Format = "9"
        Me.mskId.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.mskId.Location = New System.Drawing.Point(165, 19)
        Me.mskId.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.mskId.Name = "mskId"
        Me.mskId.Padding = New System.Windows.Forms.Padding(0)
        Me.mskId.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.mskId.ShowContextMenu = False
        Me.mskId.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.mskId.Size = New System.Drawing.Size(120, 20)
        Me.mskId.TabIndex = 58
        Me.mskId.Value = ""
        '
        'btnUpdate
        '
        Me.btnUpdate.Location = New System.Drawing.Point(72, 145)
        Me.btnUpdate.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(90, 30)
        Me.btnUpdate.TabIndex = 62
        Me.btnUpdate.Text = "削除"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(165, 145)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 30)
        Me.btnClose.TabIndex = 63
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(62, 65)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.TabIndex = 64
        Me.Label1.Text = "テーブル名"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(62, 88)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.TabIndex = 65
        Me.Label2.Text = "登録番号"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'numKey
        '
        Me.numKey.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.numKey.ControlEffect = GrapeCity.Win.Input.ControlEffect.XP
        Me.numKey.DisabledBackColor = System.Drawing.Color.White
        Me.numKey.DisabledForeColor = System.Drawing.Color.Black
        Me.numKey.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#########", "", "", "-", "", "", "")
        Me.numKey.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.numKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numKey.Format = New GrapeCity.Win.Input.NumberFormat("#########", "", "", "-", "", "", "")
        Me.numKey.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.numKey.Location = New System.Drawing.Point(165, 88)
        Me.numKey.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.numKey.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numKey.Name = "numKey"
        Me.numKey.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.numKey.ShowContextMenu = False
        Me.numKey.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.numKey.Size = New System.Drawing.Size(120, 20)
        Me.numKey.TabIndex = 67
        Me.numKey.TabStop = False
        Me.numKey.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.numKey.TextMargins = New GrapeCity.Win.Input.Margins(1, 10, 1, 1)
        Me.numKey.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.numKey.Value = Nothing
        '
        'cmbTable
        '
        Me.cmbTable.AutoSelect = True
        Me.cmbTable.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbTable.ControlEffect = GrapeCity.Win.Input.ControlEffect.XP
        Me.cmbTable.DescriptionAutoFit = False
        Me.cmbTable.DisabledBackColor = System.Drawing.Color.White
        Me.cmbTable.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbTable.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbTable.DropDownShadow = True
        Me.cmbTable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTable.DropDownWidth = 150
        Me.cmbTable.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.cmbTable.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbTable.IntegralHeight = False
        Me.cmbTable.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "msdata", "マニフェスト", "24", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cmbTable.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.FormattingEnabled
        Me.cmbTable.Location = New System.Drawing.Point(165, 65)
        Me.cmbTable.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbTable.MaxDropDownItems = 20
        Me.cmbTable.Name = "cmbTable"
        Me.cmbTable.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbTable.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbTable.ShowContextMenu = False
        Me.cmbTable.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbTable.Size = New System.Drawing.Size(120, 20)
        Me.cmbTable.TabIndex = 68
        Me.cmbTable.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbTable.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbTable.Value = ""
        '
        'frmWebDataDel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(344, 184)
        Me.Controls.Add(Me.cmbTable)
        Me.Controls.Add(Me.numKey)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.edtPass)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.mskId)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(360, 223)
        Me.Name = "frmWebDataDel"
        Me.Text = "ＡＳＰデータ削除"
        CType(Me.edtPass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mskId, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numKey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents edtPass As GrapeCity.Win.Input.Edit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents mskId As GrapeCity.Win.Input.CharMask
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numKey As GrapeCity.Win.Input.Number
    Friend WithEvents cmbTable As GrapeCity.Win.Input.Combo
End Class
