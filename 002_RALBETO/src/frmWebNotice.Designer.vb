<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWebNotice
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
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle74 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWebNotice))
        Me.grpFind = New System.Windows.Forms.GroupBox()
        Me.edtCount = New GrapeCity.Win.Input.Edit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnNone = New System.Windows.Forms.Button()
        Me.dteTo = New GrapeCity.Win.Input.Date()
        Me.dteFrom = New GrapeCity.Win.Input.Date()
        Me.cmbNotice = New GrapeCity.Win.Input.Combo()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnKana = New System.Windows.Forms.Button()
        Me.edtCompany = New GrapeCity.Win.Input.Edit()
        Me.cmbCompany = New GrapeCity.Win.Input.Combo()
        Me.rbnDairi = New System.Windows.Forms.RadioButton()
        Me.rbnJisya = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnAgre = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnFind = New System.Windows.Forms.Button()
        Me.cmbKind = New GrapeCity.Win.Input.Combo()
        Me.cmbInfo = New GrapeCity.Win.Input.Combo()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.dgvNotice = New System.Windows.Forms.DataGridView()
        Me.NoteNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoteCd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatNm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Address = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.company = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.m_no = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.m_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.j_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CloseDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KukanNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoteDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LayoutNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FuncNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoteTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Connect1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Connect2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Connect3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Memo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ErrCnt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EdiNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EdiPass = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoteNm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoteStat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipMsg = New GrapeCity.Win.Input.BalloonTip()
        Me.grpFind.SuspendLayout()
        CType(Me.edtCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbNotice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbKind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvNotice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpFind
        '
        Me.grpFind.Controls.Add(Me.edtCount)
        Me.grpFind.Controls.Add(Me.Label6)
        Me.grpFind.Controls.Add(Me.btnNone)
        Me.grpFind.Controls.Add(Me.dteTo)
        Me.grpFind.Controls.Add(Me.dteFrom)
        Me.grpFind.Controls.Add(Me.cmbNotice)
        Me.grpFind.Controls.Add(Me.Label5)
        Me.grpFind.Controls.Add(Me.btnKana)
        Me.grpFind.Controls.Add(Me.edtCompany)
        Me.grpFind.Controls.Add(Me.cmbCompany)
        Me.grpFind.Controls.Add(Me.rbnDairi)
        Me.grpFind.Controls.Add(Me.rbnJisya)
        Me.grpFind.Controls.Add(Me.Label4)
        Me.grpFind.Controls.Add(Me.btnClose)
        Me.grpFind.Controls.Add(Me.btnAgre)
        Me.grpFind.Controls.Add(Me.btnPrint)
        Me.grpFind.Controls.Add(Me.btnFind)
        Me.grpFind.Controls.Add(Me.cmbKind)
        Me.grpFind.Controls.Add(Me.cmbInfo)
        Me.grpFind.Controls.Add(Me.Label3)
        Me.grpFind.Controls.Add(Me.Label2)
        Me.grpFind.Controls.Add(Me.Label1)
        Me.grpFind.Controls.Add(Me.Label13)
        Me.grpFind.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.grpFind.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.grpFind.Location = New System.Drawing.Point(12, 12)
        Me.grpFind.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.grpFind.Name = "grpFind"
        Me.grpFind.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpFind.Size = New System.Drawing.Size(987, 149)
        Me.grpFind.TabIndex = 0
        Me.grpFind.TabStop = False
        Me.grpFind.Text = "絞込み条件"
        '
        'edtCount
        '
        Me.edtCount.AutoConvert = False
        Me.edtCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.edtCount.DisabledBackColor = System.Drawing.Color.White
        Me.edtCount.DisabledForeColor = System.Drawing.Color.Black
        Me.edtCount.Enabled = False
        Me.edtCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.edtCount.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.edtCount.LengthAsByte = True
        Me.edtCount.Location = New System.Drawing.Point(868, 121)
        Me.edtCount.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.edtCount.MaxLength = 58
        Me.edtCount.Name = "edtCount"
        Me.edtCount.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.edtCount.ShowContextMenu = False
        Me.edtCount.SingleBorderColor = System.Drawing.Color.DarkGray
        Me.edtCount.Size = New System.Drawing.Size(116, 20)
        Me.edtCount.TabIndex = 22
        Me.edtCount.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.edtCount.TextMargins = New GrapeCity.Win.Input.Margins(5, 1, 1, 1)
        Me.edtCount.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(765, 121)
        Me.Label6.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 20)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "取得件数"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnNone
        '
        Me.btnNone.Location = New System.Drawing.Point(192, 111)
        Me.btnNone.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnNone.Name = "btnNone"
        Me.btnNone.Size = New System.Drawing.Size(90, 30)
        Me.btnNone.TabIndex = 19
        Me.btnNone.Text = "否認"
        Me.btnNone.UseVisualStyleBackColor = True
        '
        'dteTo
        '
        Me.dteTo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteTo.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat3D
        Me.dteTo.CursorPosition = GrapeCity.Win.Input.DateCursorPosition.MonthFirstDigit
        Me.dteTo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.dteTo.DisabledForeColor = System.Drawing.Color.Black
        Me.dteTo.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteTo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.dteTo.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteTo.DropDownCalendar.HeaderFormat = "ggg ee年 MM月"
        Me.dteTo.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteTo.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteTo.DropDownCalendar.UseHeaderFormat = True
        Me.dteTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dteTo.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteTo.Location = New System.Drawing.Point(415, 42)
        Me.dteTo.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dteTo.MaxDate = New GrapeCity.Win.Input.DateTimeEx(New Date(9999, 1, 1, 0, 0, 0, 0))
        Me.dteTo.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1900, 1, 1, 0, 0, 0, 0))
        Me.dteTo.Name = "dteTo"
        Me.dteTo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.dteTo.ShowContextMenu = False
        Me.dteTo.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteTo.Size = New System.Drawing.Size(200, 20)
        Me.dteTo.TabIndex = 7
        Me.dteTo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.dteTo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.dteTo.Value = Nothing
        '
        'dteFrom
        '
        Me.dteFrom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteFrom.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat3D
        Me.dteFrom.CursorPosition = GrapeCity.Win.Input.DateCursorPosition.MonthFirstDigit
        Me.dteFrom.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.dteFrom.DisabledForeColor = System.Drawing.Color.Black
        Me.dteFrom.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteFrom.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.dteFrom.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteFrom.DropDownCalendar.HeaderFormat = "ggg ee年 MM月"
        Me.dteFrom.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteFrom.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteFrom.DropDownCalendar.UseHeaderFormat = True
        Me.dteFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dteFrom.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteFrom.Location = New System.Drawing.Point(415, 19)
        Me.dteFrom.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dteFrom.MaxDate = New GrapeCity.Win.Input.DateTimeEx(New Date(9999, 1, 1, 0, 0, 0, 0))
        Me.dteFrom.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1900, 1, 1, 0, 0, 0, 0))
        Me.dteFrom.Name = "dteFrom"
        Me.dteFrom.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.dteFrom.ShowContextMenu = False
        Me.dteFrom.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteFrom.Size = New System.Drawing.Size(200, 20)
        Me.dteFrom.TabIndex = 6
        Me.dteFrom.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.dteFrom.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.dteFrom.Value = Nothing
        '
        'cmbNotice
        '
        Me.cmbNotice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbNotice.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat3D
        Me.cmbNotice.DescriptionAutoFit = False
        Me.cmbNotice.DescriptionMember = "name"
        Me.cmbNotice.DisabledBackColor = System.Drawing.Color.White
        Me.cmbNotice.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbNotice.DisplayMember = "name"
        Me.cmbNotice.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbNotice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNotice.DropDownWidth = 1
        Me.cmbNotice.Location = New System.Drawing.Point(109, 88)
        Me.cmbNotice.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbNotice.MaxDropDownItems = 30
        Me.cmbNotice.Name = "cmbNotice"
        Me.cmbNotice.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbNotice.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbNotice.ShowContextMenu = False
        Me.cmbNotice.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbNotice.Size = New System.Drawing.Size(506, 20)
        Me.cmbNotice.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.cmbNotice.TabIndex = 16
        Me.cmbNotice.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.cmbNotice.TextMargins = New GrapeCity.Win.Input.Margins(3, 1, 1, 1)
        Me.cmbNotice.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cmbNotice.Value = ""
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(6, 88)
        Me.Label5.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 20)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "通知内容"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnKana
        '
        Me.btnKana.Location = New System.Drawing.Point(618, 65)
        Me.btnKana.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnKana.Name = "btnKana"
        Me.btnKana.Size = New System.Drawing.Size(90, 22)
        Me.btnKana.TabIndex = 14
        Me.btnKana.Text = "カナ検索(K)"
        Me.btnKana.UseVisualStyleBackColor = True
        '
        'edtCompany
        '
        Me.edtCompany.AutoConvert = False
        Me.edtCompany.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.edtCompany.DisabledBackColor = System.Drawing.Color.White
        Me.edtCompany.DisabledForeColor = System.Drawing.Color.Black
        Me.edtCompany.Enabled = False
        Me.edtCompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.edtCompany.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.edtCompany.LengthAsByte = True
        Me.edtCompany.Location = New System.Drawing.Point(415, 65)
        Me.edtCompany.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.edtCompany.MaxLength = 58
        Me.edtCompany.Name = "edtCompany"
        Me.edtCompany.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.edtCompany.ShowContextMenu = False
        Me.edtCompany.SingleBorderColor = System.Drawing.Color.DarkGray
        Me.edtCompany.Size = New System.Drawing.Size(200, 20)
        Me.edtCompany.TabIndex = 13
        Me.edtCompany.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.edtCompany.TextMargins = New GrapeCity.Win.Input.Margins(5, 1, 1, 1)
        Me.edtCompany.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'cmbCompany
        '
        Me.cmbCompany.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbCompany.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat3D
        Me.cmbCompany.DescriptionAutoFit = False
        Me.cmbCompany.DescriptionMember = "name"
        Me.cmbCompany.DescriptionWidth = 182
        Me.cmbCompany.DisabledBackColor = System.Drawing.Color.White
        Me.cmbCompany.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbCompany.DisplayMember = "name"
        Me.cmbCompany.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbCompany.DropDownShadow = True
        Me.cmbCompany.DropDownWidth = 303
        Me.cmbCompany.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.List
        Me.cmbCompany.Location = New System.Drawing.Point(312, 65)
        Me.cmbCompany.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbCompany.MaxDropDownItems = 30
        Me.cmbCompany.Name = "cmbCompany"
        Me.cmbCompany.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbCompany.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbCompany.ShowContextMenu = False
        Me.cmbCompany.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbCompany.Size = New System.Drawing.Size(100, 20)
        Me.cmbCompany.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.cmbCompany.TabIndex = 12
        Me.cmbCompany.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.cmbCompany.TextMargins = New GrapeCity.Win.Input.Margins(3, 1, 1, 1)
        Me.cmbCompany.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cmbCompany.Value = ""
        '
        'rbnDairi
        '
        Me.rbnDairi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnDairi.Location = New System.Drawing.Point(192, 65)
        Me.rbnDairi.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.rbnDairi.Name = "rbnDairi"
        Me.rbnDairi.Size = New System.Drawing.Size(117, 20)
        Me.rbnDairi.TabIndex = 11
        Me.rbnDairi.Text = "JWNET加入者"
        Me.rbnDairi.UseVisualStyleBackColor = True
        '
        'rbnJisya
        '
        Me.rbnJisya.Checked = True
        Me.rbnJisya.Location = New System.Drawing.Point(109, 65)
        Me.rbnJisya.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.rbnJisya.Name = "rbnJisya"
        Me.rbnJisya.Size = New System.Drawing.Size(80, 20)
        Me.rbnJisya.TabIndex = 10
        Me.rbnJisya.TabStop = True
        Me.rbnJisya.Text = "自社のみ"
        Me.rbnJisya.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(6, 65)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 20)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "業者設定"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(894, 19)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 30)
        Me.btnClose.TabIndex = 20
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnAgre
        '
        Me.btnAgre.Location = New System.Drawing.Point(99, 111)
        Me.btnAgre.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnAgre.Name = "btnAgre"
        Me.btnAgre.Size = New System.Drawing.Size(90, 30)
        Me.btnAgre.TabIndex = 18
        Me.btnAgre.Text = "承認"
        Me.btnAgre.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(6, 111)
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(90, 30)
        Me.btnPrint.TabIndex = 17
        Me.btnPrint.Text = "印刷"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnFind
        '
        Me.btnFind.Location = New System.Drawing.Point(618, 19)
        Me.btnFind.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(90, 43)
        Me.btnFind.TabIndex = 8
        Me.btnFind.Text = "取得"
        Me.btnFind.UseVisualStyleBackColor = True
        '
        'cmbKind
        '
        Me.cmbKind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbKind.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat3D
        Me.cmbKind.DescriptionAutoFit = False
        Me.cmbKind.DescriptionMember = "name"
        Me.cmbKind.DisabledBackColor = System.Drawing.Color.White
        Me.cmbKind.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbKind.DisplayMember = "name"
        Me.cmbKind.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbKind.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKind.DropDownWidth = 1
        Me.cmbKind.Location = New System.Drawing.Point(109, 42)
        Me.cmbKind.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbKind.MaxDropDownItems = 30
        Me.cmbKind.Name = "cmbKind"
        Me.cmbKind.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbKind.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbKind.ShowContextMenu = False
        Me.cmbKind.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbKind.Size = New System.Drawing.Size(200, 20)
        Me.cmbKind.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.cmbKind.TabIndex = 3
        Me.cmbKind.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.cmbKind.TextMargins = New GrapeCity.Win.Input.Margins(3, 1, 1, 1)
        Me.cmbKind.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cmbKind.Value = ""
        '
        'cmbInfo
        '
        Me.cmbInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbInfo.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat3D
        Me.cmbInfo.DescriptionAutoFit = False
        Me.cmbInfo.DescriptionMember = "name"
        Me.cmbInfo.DisabledBackColor = System.Drawing.Color.White
        Me.cmbInfo.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbInfo.DisplayMember = "name"
        Me.cmbInfo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbInfo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInfo.DropDownWidth = 1
        Me.cmbInfo.Location = New System.Drawing.Point(109, 19)
        Me.cmbInfo.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbInfo.MaxDropDownItems = 30
        Me.cmbInfo.Name = "cmbInfo"
        Me.cmbInfo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbInfo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbInfo.ShowContextMenu = False
        Me.cmbInfo.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbInfo.Size = New System.Drawing.Size(200, 20)
        Me.cmbInfo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.cmbInfo.TabIndex = 2
        Me.cmbInfo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.cmbInfo.TextMargins = New GrapeCity.Win.Input.Margins(3, 1, 1, 1)
        Me.cmbInfo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cmbInfo.Value = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(312, 42)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "通知日（まで）"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(312, 19)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "通知日（から）"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(6, 42)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "通知種別"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(6, 19)
        Me.Label13.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 20)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "通知情報"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dgvNotice
        '
        Me.dgvNotice.AllowUserToAddRows = False
        Me.dgvNotice.AllowUserToDeleteRows = False
        Me.dgvNotice.AllowUserToResizeRows = False
        Me.dgvNotice.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dgvNotice.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvNotice.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle61.BackColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle61.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle61.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle61.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle61.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvNotice.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle61
        Me.dgvNotice.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvNotice.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NoteNo, Me.NoteCd, Me.StatNm, Me.Address, Me.company, Me.m_no, Me.m_date, Me.j_name, Me.CloseDate, Me.KukanNo, Me.NoteDate, Me.LayoutNo, Me.FuncNo, Me.NoteTime, Me.Connect1, Me.Connect2, Me.Connect3, Me.Memo, Me.ErrCnt, Me.EdiNo, Me.EdiPass, Me.NoteNm, Me.NoteStat})
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle62.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle62.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle62.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle62.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle62.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvNotice.DefaultCellStyle = DataGridViewCellStyle62
        Me.dgvNotice.EnableHeadersVisualStyles = False
        Me.dgvNotice.Location = New System.Drawing.Point(12, 164)
        Me.dgvNotice.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dgvNotice.Name = "dgvNotice"
        Me.dgvNotice.ReadOnly = True
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle63.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle63.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle63.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle63.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle63.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvNotice.RowHeadersDefaultCellStyle = DataGridViewCellStyle63
        Me.dgvNotice.RowTemplate.Height = 23
        Me.dgvNotice.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvNotice.Size = New System.Drawing.Size(987, 484)
        Me.dgvNotice.TabIndex = 1
        '
        'NoteNo
        '
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle64.Format = "#"
        Me.NoteNo.DefaultCellStyle = DataGridViewCellStyle64
        Me.NoteNo.HeaderText = "通知番号"
        Me.NoteNo.Name = "NoteNo"
        Me.NoteNo.ReadOnly = True
        Me.NoteNo.Width = 79
        '
        'NoteCd
        '
        DataGridViewCellStyle65.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle65.Format = "#"
        Me.NoteCd.DefaultCellStyle = DataGridViewCellStyle65
        Me.NoteCd.HeaderText = "通知コード"
        Me.NoteCd.Name = "NoteCd"
        Me.NoteCd.ReadOnly = True
        Me.NoteCd.Width = 82
        '
        'StatNm
        '
        Me.StatNm.HeaderText = "通知情報名"
        Me.StatNm.Name = "StatNm"
        Me.StatNm.ReadOnly = True
        Me.StatNm.Width = 91
        '
        'Address
        '
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Address.DefaultCellStyle = DataGridViewCellStyle66
        Me.Address.HeaderText = "通知宛先"
        Me.Address.Name = "Address"
        Me.Address.ReadOnly = True
        Me.Address.Width = 79
        '
        'company
        '
        DataGridViewCellStyle67.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.company.DefaultCellStyle = DataGridViewCellStyle67
        Me.company.HeaderText = "通知事業者名"
        Me.company.Name = "company"
        Me.company.ReadOnly = True
        Me.company.Width = 103
        '
        'm_no
        '
        DataGridViewCellStyle68.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle68.Format = "#"
        Me.m_no.DefaultCellStyle = DataGridViewCellStyle68
        Me.m_no.HeaderText = "交付番号"
        Me.m_no.Name = "m_no"
        Me.m_no.ReadOnly = True
        Me.m_no.Width = 79
        '
        'm_date
        '
        DataGridViewCellStyle69.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle69.Format = "#"
        Me.m_date.DefaultCellStyle = DataGridViewCellStyle69
        Me.m_date.HeaderText = "交付日"
        Me.m_date.Name = "m_date"
        Me.m_date.ReadOnly = True
        Me.m_date.Width = 67
        '
        'j_name
        '
        DataGridViewCellStyle70.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.j_name.DefaultCellStyle = DataGridViewCellStyle70
        Me.j_name.HeaderText = "排出事業場名"
        Me.j_name.Name = "j_name"
        Me.j_name.ReadOnly = True
        Me.j_name.Width = 103
        '
        'CloseDate
        '
        DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle71.Format = "#"
        Me.CloseDate.DefaultCellStyle = DataGridViewCellStyle71
        Me.CloseDate.HeaderText = "終了日"
        Me.CloseDate.Name = "CloseDate"
        Me.CloseDate.ReadOnly = True
        Me.CloseDate.Width = 67
        '
        'KukanNo
        '
        DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle72.Format = "#"
        Me.KukanNo.DefaultCellStyle = DataGridViewCellStyle72
        Me.KukanNo.HeaderText = "区間番号"
        Me.KukanNo.Name = "KukanNo"
        Me.KukanNo.ReadOnly = True
        Me.KukanNo.Width = 79
        '
        'NoteDate
        '
        DataGridViewCellStyle73.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle73.Format = "#"
        Me.NoteDate.DefaultCellStyle = DataGridViewCellStyle73
        Me.NoteDate.HeaderText = "通知日"
        Me.NoteDate.Name = "NoteDate"
        Me.NoteDate.ReadOnly = True
        Me.NoteDate.Width = 67
        '
        'LayoutNo
        '
        Me.LayoutNo.HeaderText = "レイアウト番号"
        Me.LayoutNo.Name = "LayoutNo"
        Me.LayoutNo.ReadOnly = True
        Me.LayoutNo.Visible = False
        Me.LayoutNo.Width = 99
        '
        'FuncNo
        '
        Me.FuncNo.HeaderText = "機能番号"
        Me.FuncNo.Name = "FuncNo"
        Me.FuncNo.ReadOnly = True
        Me.FuncNo.Visible = False
        Me.FuncNo.Width = 79
        '
        'NoteTime
        '
        Me.NoteTime.HeaderText = "通知時間"
        Me.NoteTime.Name = "NoteTime"
        Me.NoteTime.ReadOnly = True
        Me.NoteTime.Visible = False
        Me.NoteTime.Width = 79
        '
        'Connect1
        '
        Me.Connect1.HeaderText = "連絡番号１"
        Me.Connect1.Name = "Connect1"
        Me.Connect1.ReadOnly = True
        Me.Connect1.Visible = False
        Me.Connect1.Width = 87
        '
        'Connect2
        '
        Me.Connect2.HeaderText = "連絡番号２"
        Me.Connect2.Name = "Connect2"
        Me.Connect2.ReadOnly = True
        Me.Connect2.Visible = False
        Me.Connect2.Width = 87
        '
        'Connect3
        '
        Me.Connect3.HeaderText = "連絡番号３"
        Me.Connect3.Name = "Connect3"
        Me.Connect3.ReadOnly = True
        Me.Connect3.Visible = False
        Me.Connect3.Width = 87
        '
        'Memo
        '
        Me.Memo.HeaderText = "備考"
        Me.Memo.Name = "Memo"
        Me.Memo.ReadOnly = True
        Me.Memo.Visible = False
        Me.Memo.Width = 55
        '
        'ErrCnt
        '
        Me.ErrCnt.HeaderText = "エラー番号"
        Me.ErrCnt.Name = "ErrCnt"
        Me.ErrCnt.ReadOnly = True
        Me.ErrCnt.Visible = False
        Me.ErrCnt.Width = 82
        '
        'EdiNo
        '
        Me.EdiNo.HeaderText = "加入者番号"
        Me.EdiNo.Name = "EdiNo"
        Me.EdiNo.ReadOnly = True
        Me.EdiNo.Visible = False
        Me.EdiNo.Width = 91
        '
        'EdiPass
        '
        Me.EdiPass.HeaderText = "加入者パスワード"
        Me.EdiPass.Name = "EdiPass"
        Me.EdiPass.ReadOnly = True
        Me.EdiPass.Visible = False
        Me.EdiPass.Width = 114
        '
        'NoteNm
        '
        Me.NoteNm.HeaderText = "通知コード名"
        Me.NoteNm.Name = "NoteNm"
        Me.NoteNm.ReadOnly = True
        Me.NoteNm.Width = 94
        '
        'NoteStat
        '
        DataGridViewCellStyle74.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.NoteStat.DefaultCellStyle = DataGridViewCellStyle74
        Me.NoteStat.HeaderText = "通知情報"
        Me.NoteStat.Name = "NoteStat"
        Me.NoteStat.ReadOnly = True
        Me.NoteStat.Visible = False
        Me.NoteStat.Width = 79
        '
        'frmWebNotice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.dgvNotice)
        Me.Controls.Add(Me.grpFind)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1024, 700)
        Me.Name = "frmWebNotice"
        Me.Text = "ＡＳＰ通知情報"
        Me.grpFind.ResumeLayout(False)
        CType(Me.edtCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbNotice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCompany, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCompany, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbKind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvNotice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpFind As System.Windows.Forms.GroupBox
    Friend WithEvents dgvNotice As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbKind As GrapeCity.Win.Input.Combo
    Friend WithEvents cmbInfo As GrapeCity.Win.Input.Combo
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnAgre As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents rbnDairi As System.Windows.Forms.RadioButton
    Friend WithEvents rbnJisya As System.Windows.Forms.RadioButton
    Friend WithEvents cmbCompany As GrapeCity.Win.Input.Combo
    Friend WithEvents edtCompany As GrapeCity.Win.Input.Edit
    Friend WithEvents btnKana As System.Windows.Forms.Button
    Friend WithEvents cmbNotice As GrapeCity.Win.Input.Combo
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dteTo As GrapeCity.Win.Input.Date
    Friend WithEvents dteFrom As GrapeCity.Win.Input.Date
    Friend WithEvents btnNone As System.Windows.Forms.Button
    Friend WithEvents edtCount As GrapeCity.Win.Input.Edit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TipMsg As GrapeCity.Win.Input.BalloonTip
    Friend WithEvents NoteNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoteCd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatNm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents company As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m_no As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents j_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CloseDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KukanNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoteDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LayoutNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FuncNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoteTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Connect1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Connect2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Connect3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Memo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ErrCnt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EdiNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EdiPass As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoteNm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoteStat As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
