Partial Class frmFindDownload
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFindDownload))
        Me.contMani = New GrapeCity.Win.Input.Container()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnKanaDisposePlace = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmbManiKind = New GrapeCity.Win.Input.Combo()
        Me.lblName = New System.Windows.Forms.Label()
        Me.edtName = New GrapeCity.Win.Input.Edit()
        Me.cmbName = New GrapeCity.Win.Input.Combo()
        Me.lblKind = New System.Windows.Forms.Label()
        Me.edtKind = New GrapeCity.Win.Input.Edit()
        Me.cmbKind = New GrapeCity.Win.Input.Combo()
        Me.btnKanaCarry5 = New System.Windows.Forms.Button()
        Me.lblCarry5 = New System.Windows.Forms.Label()
        Me.edtCarry5 = New GrapeCity.Win.Input.Edit()
        Me.cmbCarry5 = New GrapeCity.Win.Input.Combo()
        Me.btnKanaCarry4 = New System.Windows.Forms.Button()
        Me.lblCarry4 = New System.Windows.Forms.Label()
        Me.edtCarry4 = New GrapeCity.Win.Input.Edit()
        Me.cmbCarry4 = New GrapeCity.Win.Input.Combo()
        Me.lblT5_date = New System.Windows.Forms.Label()
        Me.lblT5_dateKara = New System.Windows.Forms.Label()
        Me.dteT5_dateT = New GrapeCity.Win.Input.Date()
        Me.dteT5_dateF = New GrapeCity.Win.Input.Date()
        Me.lblT4_date = New System.Windows.Forms.Label()
        Me.lblT4_dateKara = New System.Windows.Forms.Label()
        Me.dteT4_dateT = New GrapeCity.Win.Input.Date()
        Me.dteT4_dateF = New GrapeCity.Win.Input.Date()
        Me.btnKanaPlace = New System.Windows.Forms.Button()
        Me.dteM_dateF = New GrapeCity.Win.Input.Date()
        Me.dteM_dateT = New GrapeCity.Win.Input.Date()
        Me.cmbDispose = New GrapeCity.Win.Input.Combo()
        Me.numM_noF = New GrapeCity.Win.Input.Number()
        Me.numM_noT = New GrapeCity.Win.Input.Number()
        Me.cmbClient = New GrapeCity.Win.Input.Combo()
        Me.lblT3_date = New System.Windows.Forms.Label()
        Me.edtClient = New GrapeCity.Win.Input.Edit()
        Me.lblT3_dateKara = New System.Windows.Forms.Label()
        Me.cmbClientPlace = New GrapeCity.Win.Input.Combo()
        Me.dteT3_dateT = New GrapeCity.Win.Input.Date()
        Me.edtClientPlace = New GrapeCity.Win.Input.Edit()
        Me.dteT3_dateF = New GrapeCity.Win.Input.Date()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblT2_date = New System.Windows.Forms.Label()
        Me.cmbCarry = New GrapeCity.Win.Input.Combo()
        Me.lblT2_dateKara = New System.Windows.Forms.Label()
        Me.dteT2_dateT = New GrapeCity.Win.Input.Date()
        Me.edtCarry = New GrapeCity.Win.Input.Edit()
        Me.dteT2_dateF = New GrapeCity.Win.Input.Date()
        Me.edtDispose = New GrapeCity.Win.Input.Edit()
        Me.dteT_dateF = New GrapeCity.Win.Input.Date()
        Me.btnKanaCarry3 = New System.Windows.Forms.Button()
        Me.dteT_dateT = New GrapeCity.Win.Input.Date()
        Me.lblCarry3 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.edtCarry3 = New GrapeCity.Win.Input.Edit()
        Me.dteS_dateF = New GrapeCity.Win.Input.Date()
        Me.cmbCarry3 = New GrapeCity.Win.Input.Combo()
        Me.dteS_dateT = New GrapeCity.Win.Input.Date()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dteSs_dateF = New GrapeCity.Win.Input.Date()
        Me.dteSs_dateT = New GrapeCity.Win.Input.Date()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblClient = New System.Windows.Forms.Label()
        Me.btnKanaCarry2 = New System.Windows.Forms.Button()
        Me.lblClientPlace = New System.Windows.Forms.Label()
        Me.lblCarry2 = New System.Windows.Forms.Label()
        Me.lblCarry = New System.Windows.Forms.Label()
        Me.edtCarry2 = New GrapeCity.Win.Input.Edit()
        Me.lblDispose = New System.Windows.Forms.Label()
        Me.cmbCarry2 = New GrapeCity.Win.Input.Combo()
        Me.lblM_noStart = New System.Windows.Forms.Label()
        Me.lblT_dateStart = New System.Windows.Forms.Label()
        Me.lblS_dateStart = New System.Windows.Forms.Label()
        Me.lblM_dateStart = New System.Windows.Forms.Label()
        Me.lblSs_dateStart = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.dteU_dateF = New GrapeCity.Win.Input.Date()
        Me.dteU_dateT = New GrapeCity.Win.Input.Date()
        Me.btnFindName = New System.Windows.Forms.Button()
        Me.btnKanaDispose = New System.Windows.Forms.Button()
        Me.cmbShobun = New GrapeCity.Win.Input.Combo()
        Me.btnKanaCarry = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.btnKanaClient = New System.Windows.Forms.Button()
        Me.cmbShori = New GrapeCity.Win.Input.Combo()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.edtDisposePlace = New GrapeCity.Win.Input.Edit()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cmbDisposePlace = New GrapeCity.Win.Input.Combo()
        Me.TipMsg = New GrapeCity.Win.Input.BalloonTip()
        Me.cmdDo = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.contMani.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.cmbManiKind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtKind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbKind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCarry5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCarry5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCarry4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCarry4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteT5_dateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteT5_dateF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteT4_dateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteT4_dateF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteM_dateF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteM_dateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDispose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numM_noF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numM_noT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbClient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtClient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbClientPlace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteT3_dateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtClientPlace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteT3_dateF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCarry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteT2_dateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCarry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteT2_dateF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDispose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteT_dateF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteT_dateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCarry3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteS_dateF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCarry3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteS_dateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteSs_dateF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteSs_dateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCarry2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCarry2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteU_dateF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteU_dateT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbShobun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbShori, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDisposePlace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDisposePlace, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'contMani
        '
        Me.contMani.ApplyCaptionFormat = GrapeCity.Win.Input.ApplyToChild.None
        Me.contMani.AutoScroll = True
        Me.contMani.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.contMani.CaptionFormat = New GrapeCity.Win.Input.CaptionFormat(70, 5, System.Drawing.Color.MidnightBlue, System.Drawing.Color.White, Nothing, GrapeCity.Win.Input.AlignHorizontal.Center, GrapeCity.Win.Input.AlignVertical.Middle, GrapeCity.Win.Input.TextEffect.Plain, GrapeCity.Win.Input.Orientation.Default, True)
        Me.contMani.Controls.Add(Me.Panel3)
        Me.contMani.Dock = System.Windows.Forms.DockStyle.Top
        Me.contMani.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.contMani.Location = New System.Drawing.Point(0, 0)
        Me.contMani.Name = "contMani"
        Me.contMani.SingleBorderColor = System.Drawing.Color.RoyalBlue
        Me.contMani.Size = New System.Drawing.Size(864, 300)
        Me.contMani.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.btnKanaDisposePlace)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.cmbManiKind)
        Me.Panel3.Controls.Add(Me.lblName)
        Me.Panel3.Controls.Add(Me.edtName)
        Me.Panel3.Controls.Add(Me.cmbName)
        Me.Panel3.Controls.Add(Me.lblKind)
        Me.Panel3.Controls.Add(Me.edtKind)
        Me.Panel3.Controls.Add(Me.cmbKind)
        Me.Panel3.Controls.Add(Me.btnKanaCarry5)
        Me.Panel3.Controls.Add(Me.lblCarry5)
        Me.Panel3.Controls.Add(Me.edtCarry5)
        Me.Panel3.Controls.Add(Me.cmbCarry5)
        Me.Panel3.Controls.Add(Me.btnKanaCarry4)
        Me.Panel3.Controls.Add(Me.lblCarry4)
        Me.Panel3.Controls.Add(Me.edtCarry4)
        Me.Panel3.Controls.Add(Me.cmbCarry4)
        Me.Panel3.Controls.Add(Me.lblT5_date)
        Me.Panel3.Controls.Add(Me.lblT5_dateKara)
        Me.Panel3.Controls.Add(Me.dteT5_dateT)
        Me.Panel3.Controls.Add(Me.dteT5_dateF)
        Me.Panel3.Controls.Add(Me.lblT4_date)
        Me.Panel3.Controls.Add(Me.lblT4_dateKara)
        Me.Panel3.Controls.Add(Me.dteT4_dateT)
        Me.Panel3.Controls.Add(Me.dteT4_dateF)
        Me.Panel3.Controls.Add(Me.btnKanaPlace)
        Me.Panel3.Controls.Add(Me.dteM_dateF)
        Me.Panel3.Controls.Add(Me.dteM_dateT)
        Me.Panel3.Controls.Add(Me.cmbDispose)
        Me.Panel3.Controls.Add(Me.numM_noF)
        Me.Panel3.Controls.Add(Me.numM_noT)
        Me.Panel3.Controls.Add(Me.cmbClient)
        Me.Panel3.Controls.Add(Me.lblT3_date)
        Me.Panel3.Controls.Add(Me.edtClient)
        Me.Panel3.Controls.Add(Me.lblT3_dateKara)
        Me.Panel3.Controls.Add(Me.cmbClientPlace)
        Me.Panel3.Controls.Add(Me.dteT3_dateT)
        Me.Panel3.Controls.Add(Me.edtClientPlace)
        Me.Panel3.Controls.Add(Me.dteT3_dateF)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.lblT2_date)
        Me.Panel3.Controls.Add(Me.cmbCarry)
        Me.Panel3.Controls.Add(Me.lblT2_dateKara)
        Me.Panel3.Controls.Add(Me.dteT2_dateT)
        Me.Panel3.Controls.Add(Me.edtCarry)
        Me.Panel3.Controls.Add(Me.dteT2_dateF)
        Me.Panel3.Controls.Add(Me.edtDispose)
        Me.Panel3.Controls.Add(Me.dteT_dateF)
        Me.Panel3.Controls.Add(Me.btnKanaCarry3)
        Me.Panel3.Controls.Add(Me.dteT_dateT)
        Me.Panel3.Controls.Add(Me.lblCarry3)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.edtCarry3)
        Me.Panel3.Controls.Add(Me.dteS_dateF)
        Me.Panel3.Controls.Add(Me.cmbCarry3)
        Me.Panel3.Controls.Add(Me.dteS_dateT)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.dteSs_dateF)
        Me.Panel3.Controls.Add(Me.dteSs_dateT)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.lblClient)
        Me.Panel3.Controls.Add(Me.btnKanaCarry2)
        Me.Panel3.Controls.Add(Me.lblClientPlace)
        Me.Panel3.Controls.Add(Me.lblCarry2)
        Me.Panel3.Controls.Add(Me.lblCarry)
        Me.Panel3.Controls.Add(Me.edtCarry2)
        Me.Panel3.Controls.Add(Me.lblDispose)
        Me.Panel3.Controls.Add(Me.cmbCarry2)
        Me.Panel3.Controls.Add(Me.lblM_noStart)
        Me.Panel3.Controls.Add(Me.lblT_dateStart)
        Me.Panel3.Controls.Add(Me.lblS_dateStart)
        Me.Panel3.Controls.Add(Me.lblM_dateStart)
        Me.Panel3.Controls.Add(Me.lblSs_dateStart)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.dteU_dateF)
        Me.Panel3.Controls.Add(Me.dteU_dateT)
        Me.Panel3.Controls.Add(Me.btnFindName)
        Me.Panel3.Controls.Add(Me.btnKanaDispose)
        Me.Panel3.Controls.Add(Me.cmbShobun)
        Me.Panel3.Controls.Add(Me.btnKanaCarry)
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Controls.Add(Me.btnKanaClient)
        Me.Panel3.Controls.Add(Me.cmbShori)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.edtDisposePlace)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.cmbDisposePlace)
        Me.Panel3.Location = New System.Drawing.Point(2, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(860, 290)
        Me.Panel3.TabIndex = 0
        '
        'btnKanaDisposePlace
        '
        Me.btnKanaDisposePlace.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKanaDisposePlace.Location = New System.Drawing.Point(791, 185)
        Me.btnKanaDisposePlace.Name = "btnKanaDisposePlace"
        Me.btnKanaDisposePlace.Size = New System.Drawing.Size(59, 24)
        Me.btnKanaDisposePlace.TabIndex = 1265
        Me.btnKanaDisposePlace.TabStop = False
        Me.btnKanaDisposePlace.Text = "検索(K)"
        Me.btnKanaDisposePlace.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(2, 256)
        Me.Label6.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 20)
        Me.Label6.TabIndex = 1264
        Me.Label6.Text = "ﾏﾆﾌｪｽﾄ種別"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbManiKind
        '
        Me.cmbManiKind.AutoSelect = True
        Me.cmbManiKind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbManiKind.ControlEffect = GrapeCity.Win.Input.ControlEffect.ColorBorder
        Me.cmbManiKind.DescriptionAutoFit = False
        Me.cmbManiKind.DisabledBackColor = System.Drawing.Color.White
        Me.cmbManiKind.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbManiKind.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.cmbManiKind.DropDownShadow = True
        Me.cmbManiKind.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbManiKind.DropDownWidth = 150
        Me.cmbManiKind.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.cmbManiKind.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbManiKind.IntegralHeight = False
        Me.cmbManiKind.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "全てのマニフェスト", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "電子マニフェスト", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "他社電子マニフェスト", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "取込み可能マニフェスト", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "取込み不可マニフェスト", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "排出加入者名のみ", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, False), New GrapeCity.Win.Input.ComboItem(0, Nothing, "未更新マニフェスト", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, False), New GrapeCity.Win.Input.ComboItem(0, Nothing, "二次マニフェストのみ", Nothing, "7", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, False)})
        Me.cmbManiKind.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.FlatList
        Me.cmbManiKind.Location = New System.Drawing.Point(82, 256)
        Me.cmbManiKind.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbManiKind.MaxDropDownItems = 20
        Me.cmbManiKind.Name = "cmbManiKind"
        Me.cmbManiKind.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbManiKind.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbManiKind.ShowContextMenu = False
        Me.cmbManiKind.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbManiKind.Size = New System.Drawing.Size(150, 20)
        Me.cmbManiKind.TabIndex = 20
        Me.cmbManiKind.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbManiKind.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbManiKind.Value = ""
        '
        'lblName
        '
        Me.lblName.BackColor = System.Drawing.Color.MidnightBlue
        Me.lblName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblName.ForeColor = System.Drawing.Color.White
        Me.lblName.Location = New System.Drawing.Point(378, 233)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(99, 20)
        Me.lblName.TabIndex = 1262
        Me.lblName.Text = "廃棄物名称"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'edtName
        '
        Me.edtName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.edtName.ControlEffect = GrapeCity.Win.Input.ControlEffect.ColorBorder
        Me.edtName.DisabledBackColor = System.Drawing.Color.White
        Me.edtName.DisabledForeColor = System.Drawing.Color.Black
        Me.edtName.Enabled = False
        Me.edtName.Location = New System.Drawing.Point(543, 233)
        Me.edtName.Name = "edtName"
        Me.edtName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.edtName.SingleBorderColor = System.Drawing.Color.DarkGray
        Me.edtName.Size = New System.Drawing.Size(245, 20)
        Me.edtName.TabIndex = 1261
        Me.edtName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.edtName.TextMargins = New GrapeCity.Win.Input.Margins(3, 1, 1, 1)
        Me.edtName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'cmbName
        '
        Me.cmbName.AutoSelect = True
        Me.cmbName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbName.DescriptionAutoFit = False
        Me.cmbName.DescriptionWidth = 330
        Me.cmbName.DisabledBackColor = System.Drawing.Color.White
        Me.cmbName.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.cmbName.DropDownShadow = True
        Me.cmbName.DropDownWidth = 422
        Me.cmbName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbName.Format = New GrapeCity.Win.Input.MaskFormat("\D{0,6}", "", "")
        Me.cmbName.HighlightText = GrapeCity.Win.Input.HighlightText.All
        Me.cmbName.ImageWidth = 0
        Me.cmbName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbName.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.FlatList
        Me.cmbName.Location = New System.Drawing.Point(480, 233)
        Me.cmbName.MaxDropDownItems = 20
        Me.cmbName.Name = "cmbName"
        Me.cmbName.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbName.ScrollBarMode = GrapeCity.Win.Input.ScrollBarMode.None
        Me.cmbName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbName.ShowContextMenu = False
        Me.cmbName.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbName.Size = New System.Drawing.Size(61, 20)
        Me.cmbName.TabIndex = 32
        Me.cmbName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbName.TipInfo = New GrapeCity.Win.Input.TipInfo("入力されたコードは存在しません。", New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "入力エラー", New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.ImageWarning, 5000, True)
        Me.cmbName.Value = ""
        '
        'lblKind
        '
        Me.lblKind.BackColor = System.Drawing.Color.MidnightBlue
        Me.lblKind.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKind.ForeColor = System.Drawing.Color.White
        Me.lblKind.Location = New System.Drawing.Point(378, 210)
        Me.lblKind.Name = "lblKind"
        Me.lblKind.Size = New System.Drawing.Size(99, 20)
        Me.lblKind.TabIndex = 1260
        Me.lblKind.Text = "廃棄物種類"
        Me.lblKind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'edtKind
        '
        Me.edtKind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.edtKind.ControlEffect = GrapeCity.Win.Input.ControlEffect.ColorBorder
        Me.edtKind.DisabledBackColor = System.Drawing.Color.White
        Me.edtKind.DisabledForeColor = System.Drawing.Color.Black
        Me.edtKind.Enabled = False
        Me.edtKind.Location = New System.Drawing.Point(543, 210)
        Me.edtKind.Name = "edtKind"
        Me.edtKind.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.edtKind.SingleBorderColor = System.Drawing.Color.DarkGray
        Me.edtKind.Size = New System.Drawing.Size(245, 20)
        Me.edtKind.TabIndex = 1259
        Me.edtKind.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.edtKind.TextMargins = New GrapeCity.Win.Input.Margins(3, 1, 1, 1)
        Me.edtKind.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'cmbKind
        '
        Me.cmbKind.AutoSelect = True
        Me.cmbKind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbKind.DescriptionAutoFit = False
        Me.cmbKind.DescriptionWidth = 330
        Me.cmbKind.DisabledBackColor = System.Drawing.Color.White
        Me.cmbKind.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbKind.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.cmbKind.DropDownShadow = True
        Me.cmbKind.DropDownWidth = 422
        Me.cmbKind.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKind.Format = New GrapeCity.Win.Input.MaskFormat("\D{0,6}", "", "")
        Me.cmbKind.HighlightText = GrapeCity.Win.Input.HighlightText.All
        Me.cmbKind.ImageWidth = 0
        Me.cmbKind.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbKind.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.FlatList
        Me.cmbKind.Location = New System.Drawing.Point(480, 210)
        Me.cmbKind.MaxDropDownItems = 20
        Me.cmbKind.Name = "cmbKind"
        Me.cmbKind.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbKind.ScrollBarMode = GrapeCity.Win.Input.ScrollBarMode.None
        Me.cmbKind.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbKind.ShowContextMenu = False
        Me.cmbKind.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbKind.Size = New System.Drawing.Size(61, 20)
        Me.cmbKind.TabIndex = 31
        Me.cmbKind.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbKind.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbKind.TipInfo = New GrapeCity.Win.Input.TipInfo("入力されたコードは存在しません。", New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "入力エラー", New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.ImageWarning, 5000, True)
        Me.cmbKind.Value = ""
        '
        'btnKanaCarry5
        '
        Me.btnKanaCarry5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKanaCarry5.Location = New System.Drawing.Point(791, 139)
        Me.btnKanaCarry5.Name = "btnKanaCarry5"
        Me.btnKanaCarry5.Size = New System.Drawing.Size(59, 24)
        Me.btnKanaCarry5.TabIndex = 1255
        Me.btnKanaCarry5.TabStop = False
        Me.btnKanaCarry5.Text = "検索(K)"
        Me.btnKanaCarry5.UseVisualStyleBackColor = True
        '
        'lblCarry5
        '
        Me.lblCarry5.BackColor = System.Drawing.Color.MidnightBlue
        Me.lblCarry5.ForeColor = System.Drawing.Color.White
        Me.lblCarry5.Location = New System.Drawing.Point(378, 141)
        Me.lblCarry5.Name = "lblCarry5"
        Me.lblCarry5.Size = New System.Drawing.Size(99, 20)
        Me.lblCarry5.TabIndex = 1252
        Me.lblCarry5.Text = "運搬受託者5"
        Me.lblCarry5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'edtCarry5
        '
        Me.edtCarry5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.edtCarry5.DisabledBackColor = System.Drawing.Color.White
        Me.edtCarry5.DisabledForeColor = System.Drawing.Color.Black
        Me.edtCarry5.Enabled = False
        Me.edtCarry5.Location = New System.Drawing.Point(543, 141)
        Me.edtCarry5.Name = "edtCarry5"
        Me.edtCarry5.SingleBorderColor = System.Drawing.Color.DarkGray
        Me.edtCarry5.Size = New System.Drawing.Size(245, 20)
        Me.edtCarry5.TabIndex = 1254
        '
        'cmbCarry5
        '
        Me.cmbCarry5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbCarry5.DescriptionAutoFit = False
        Me.cmbCarry5.DescriptionMember = "name"
        Me.cmbCarry5.DescriptionWidth = 250
        Me.cmbCarry5.DisabledBackColor = System.Drawing.Color.White
        Me.cmbCarry5.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbCarry5.DisplayMember = "name"
        Me.cmbCarry5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.cmbCarry5.DropDownWidth = 320
        Me.cmbCarry5.Format = New GrapeCity.Win.Input.MaskFormat("\D*", "", "")
        Me.cmbCarry5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbCarry5.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.FlatList
        Me.cmbCarry5.Location = New System.Drawing.Point(480, 141)
        Me.cmbCarry5.MaxDropDownItems = 25
        Me.cmbCarry5.Name = "cmbCarry5"
        Me.cmbCarry5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbCarry5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbCarry5.ShowContextMenu = False
        Me.cmbCarry5.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbCarry5.Size = New System.Drawing.Size(61, 20)
        Me.cmbCarry5.TabIndex = 28
        Me.cmbCarry5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbCarry5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbCarry5.Value = ""
        '
        'btnKanaCarry4
        '
        Me.btnKanaCarry4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKanaCarry4.Location = New System.Drawing.Point(791, 116)
        Me.btnKanaCarry4.Name = "btnKanaCarry4"
        Me.btnKanaCarry4.Size = New System.Drawing.Size(59, 24)
        Me.btnKanaCarry4.TabIndex = 1251
        Me.btnKanaCarry4.TabStop = False
        Me.btnKanaCarry4.Text = "検索(K)"
        Me.btnKanaCarry4.UseVisualStyleBackColor = True
        '
        'lblCarry4
        '
        Me.lblCarry4.BackColor = System.Drawing.Color.MidnightBlue
        Me.lblCarry4.ForeColor = System.Drawing.Color.White
        Me.lblCarry4.Location = New System.Drawing.Point(378, 118)
        Me.lblCarry4.Name = "lblCarry4"
        Me.lblCarry4.Size = New System.Drawing.Size(99, 20)
        Me.lblCarry4.TabIndex = 1248
        Me.lblCarry4.Text = "運搬受託者4"
        Me.lblCarry4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'edtCarry4
        '
        Me.edtCarry4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.edtCarry4.DisabledBackColor = System.Drawing.Color.White
        Me.edtCarry4.DisabledForeColor = System.Drawing.Color.Black
        Me.edtCarry4.Enabled = False
        Me.edtCarry4.Location = New System.Drawing.Point(543, 118)
        Me.edtCarry4.Name = "edtCarry4"
        Me.edtCarry4.SingleBorderColor = System.Drawing.Color.DarkGray
        Me.edtCarry4.Size = New System.Drawing.Size(245, 20)
        Me.edtCarry4.TabIndex = 1250
        '
        'cmbCarry4
        '
        Me.cmbCarry4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbCarry4.DescriptionAutoFit = False
        Me.cmbCarry4.DescriptionMember = "name"
        Me.cmbCarry4.DescriptionWidth = 250
        Me.cmbCarry4.DisabledBackColor = System.Drawing.Color.White
        Me.cmbCarry4.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbCarry4.DisplayMember = "name"
        Me.cmbCarry4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.cmbCarry4.DropDownWidth = 320
        Me.cmbCarry4.Format = New GrapeCity.Win.Input.MaskFormat("\D*", "", "")
        Me.cmbCarry4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbCarry4.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.FlatList
        Me.cmbCarry4.Location = New System.Drawing.Point(480, 118)
        Me.cmbCarry4.MaxDropDownItems = 25
        Me.cmbCarry4.Name = "cmbCarry4"
        Me.cmbCarry4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbCarry4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbCarry4.ShowContextMenu = False
        Me.cmbCarry4.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbCarry4.Size = New System.Drawing.Size(61, 20)
        Me.cmbCarry4.TabIndex = 27
        Me.cmbCarry4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbCarry4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbCarry4.Value = ""
        '
        'lblT5_date
        '
        Me.lblT5_date.BackColor = System.Drawing.Color.MidnightBlue
        Me.lblT5_date.ForeColor = System.Drawing.Color.White
        Me.lblT5_date.Location = New System.Drawing.Point(2, 141)
        Me.lblT5_date.Name = "lblT5_date"
        Me.lblT5_date.Size = New System.Drawing.Size(77, 20)
        Me.lblT5_date.TabIndex = 1247
        Me.lblT5_date.Text = "運搬終了日5"
        Me.lblT5_date.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT5_dateKara
        '
        Me.lblT5_dateKara.AutoSize = True
        Me.lblT5_dateKara.Location = New System.Drawing.Point(210, 141)
        Me.lblT5_dateKara.Name = "lblT5_dateKara"
        Me.lblT5_dateKara.Size = New System.Drawing.Size(19, 15)
        Me.lblT5_dateKara.TabIndex = 1245
        Me.lblT5_dateKara.Text = "～"
        '
        'dteT5_dateT
        '
        Me.dteT5_dateT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteT5_dateT.DisabledBackColor = System.Drawing.Color.White
        Me.dteT5_dateT.DisabledForeColor = System.Drawing.Color.Black
        Me.dteT5_dateT.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteT5_dateT.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.dteT5_dateT.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.dteT5_dateT.DropDownCalendar.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1868, 9, 8, 0, 0, 0, 0))
        Me.dteT5_dateT.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteT5_dateT.DropDownCalendar.UseHeaderFormat = True
        Me.dteT5_dateT.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteT5_dateT.Location = New System.Drawing.Point(231, 141)
        Me.dteT5_dateT.Name = "dteT5_dateT"
        Me.dteT5_dateT.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.dteT5_dateT.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteT5_dateT.Size = New System.Drawing.Size(125, 20)
        Me.dteT5_dateT.TabIndex = 13
        Me.dteT5_dateT.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.dteT5_dateT.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.dteT5_dateT.Value = Nothing
        '
        'dteT5_dateF
        '
        Me.dteT5_dateF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteT5_dateF.DisabledBackColor = System.Drawing.Color.White
        Me.dteT5_dateF.DisabledForeColor = System.Drawing.Color.Black
        Me.dteT5_dateF.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteT5_dateF.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.dteT5_dateF.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.dteT5_dateF.DropDownCalendar.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1868, 9, 8, 0, 0, 0, 0))
        Me.dteT5_dateF.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteT5_dateF.DropDownCalendar.UseHeaderFormat = True
        Me.dteT5_dateF.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteT5_dateF.Location = New System.Drawing.Point(82, 141)
        Me.dteT5_dateF.Name = "dteT5_dateF"
        Me.dteT5_dateF.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.dteT5_dateF.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteT5_dateF.Size = New System.Drawing.Size(125, 20)
        Me.dteT5_dateF.TabIndex = 12
        Me.dteT5_dateF.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.dteT5_dateF.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.dteT5_dateF.Value = Nothing
        '
        'lblT4_date
        '
        Me.lblT4_date.BackColor = System.Drawing.Color.MidnightBlue
        Me.lblT4_date.ForeColor = System.Drawing.Color.White
        Me.lblT4_date.Location = New System.Drawing.Point(2, 118)
        Me.lblT4_date.Name = "lblT4_date"
        Me.lblT4_date.Size = New System.Drawing.Size(77, 20)
        Me.lblT4_date.TabIndex = 1243
        Me.lblT4_date.Text = "運搬終了日4"
        Me.lblT4_date.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT4_dateKara
        '
        Me.lblT4_dateKara.AutoSize = True
        Me.lblT4_dateKara.Location = New System.Drawing.Point(210, 118)
        Me.lblT4_dateKara.Name = "lblT4_dateKara"
        Me.lblT4_dateKara.Size = New System.Drawing.Size(19, 15)
        Me.lblT4_dateKara.TabIndex = 1241
        Me.lblT4_dateKara.Text = "～"
        '
        'dteT4_dateT
        '
        Me.dteT4_dateT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteT4_dateT.DisabledBackColor = System.Drawing.Color.White
        Me.dteT4_dateT.DisabledForeColor = System.Drawing.Color.Black
        Me.dteT4_dateT.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteT4_dateT.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.dteT4_dateT.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.dteT4_dateT.DropDownCalendar.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1868, 9, 8, 0, 0, 0, 0))
        Me.dteT4_dateT.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteT4_dateT.DropDownCalendar.UseHeaderFormat = True
        Me.dteT4_dateT.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteT4_dateT.Location = New System.Drawing.Point(231, 118)
        Me.dteT4_dateT.Name = "dteT4_dateT"
        Me.dteT4_dateT.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.dteT4_dateT.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteT4_dateT.Size = New System.Drawing.Size(125, 20)
        Me.dteT4_dateT.TabIndex = 11
        Me.dteT4_dateT.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.dteT4_dateT.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.dteT4_dateT.Value = Nothing
        '
        'dteT4_dateF
        '
        Me.dteT4_dateF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteT4_dateF.DisabledBackColor = System.Drawing.Color.White
        Me.dteT4_dateF.DisabledForeColor = System.Drawing.Color.Black
        Me.dteT4_dateF.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteT4_dateF.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.dteT4_dateF.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.dteT4_dateF.DropDownCalendar.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1868, 9, 8, 0, 0, 0, 0))
        Me.dteT4_dateF.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteT4_dateF.DropDownCalendar.UseHeaderFormat = True
        Me.dteT4_dateF.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteT4_dateF.Location = New System.Drawing.Point(82, 118)
        Me.dteT4_dateF.Name = "dteT4_dateF"
        Me.dteT4_dateF.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.dteT4_dateF.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteT4_dateF.Size = New System.Drawing.Size(125, 20)
        Me.dteT4_dateF.TabIndex = 10
        Me.dteT4_dateF.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.dteT4_dateF.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.dteT4_dateF.Value = Nothing
        '
        'btnKanaPlace
        '
        Me.btnKanaPlace.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKanaPlace.Location = New System.Drawing.Point(791, 24)
        Me.btnKanaPlace.Name = "btnKanaPlace"
        Me.btnKanaPlace.Size = New System.Drawing.Size(59, 24)
        Me.btnKanaPlace.TabIndex = 1239
        Me.btnKanaPlace.TabStop = False
        Me.btnKanaPlace.Text = "検索(K)"
        Me.btnKanaPlace.UseVisualStyleBackColor = True
        '
        'dteM_dateF
        '
        Me.dteM_dateF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteM_dateF.DisabledBackColor = System.Drawing.Color.White
        Me.dteM_dateF.DisabledForeColor = System.Drawing.Color.Black
        Me.dteM_dateF.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteM_dateF.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.dteM_dateF.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.dteM_dateF.DropDownCalendar.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1868, 9, 8, 0, 0, 0, 0))
        Me.dteM_dateF.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteM_dateF.DropDownCalendar.UseHeaderFormat = True
        Me.dteM_dateF.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteM_dateF.Location = New System.Drawing.Point(82, 3)
        Me.dteM_dateF.Name = "dteM_dateF"
        Me.dteM_dateF.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.dteM_dateF.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteM_dateF.Size = New System.Drawing.Size(125, 20)
        Me.dteM_dateF.TabIndex = 0
        Me.dteM_dateF.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.dteM_dateF.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.dteM_dateF.Value = Nothing
        '
        'dteM_dateT
        '
        Me.dteM_dateT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteM_dateT.DisabledBackColor = System.Drawing.Color.White
        Me.dteM_dateT.DisabledForeColor = System.Drawing.Color.Black
        Me.dteM_dateT.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteM_dateT.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.dteM_dateT.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.dteM_dateT.DropDownCalendar.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1868, 9, 8, 0, 0, 0, 0))
        Me.dteM_dateT.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteM_dateT.DropDownCalendar.UseHeaderFormat = True
        Me.dteM_dateT.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteM_dateT.Location = New System.Drawing.Point(231, 3)
        Me.dteM_dateT.Name = "dteM_dateT"
        Me.dteM_dateT.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.dteM_dateT.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteM_dateT.Size = New System.Drawing.Size(125, 20)
        Me.dteM_dateT.TabIndex = 1
        Me.dteM_dateT.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.dteM_dateT.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.dteM_dateT.Value = Nothing
        '
        'cmbDispose
        '
        Me.cmbDispose.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbDispose.DescriptionAutoFit = False
        Me.cmbDispose.DescriptionMember = "name"
        Me.cmbDispose.DescriptionWidth = 250
        Me.cmbDispose.DisabledBackColor = System.Drawing.Color.White
        Me.cmbDispose.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbDispose.DisplayMember = "name"
        Me.cmbDispose.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.cmbDispose.DropDownWidth = 320
        Me.cmbDispose.Format = New GrapeCity.Win.Input.MaskFormat("\D*", "", "")
        Me.cmbDispose.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbDispose.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.FlatList
        Me.cmbDispose.Location = New System.Drawing.Point(480, 164)
        Me.cmbDispose.MaxDropDownItems = 25
        Me.cmbDispose.Name = "cmbDispose"
        Me.cmbDispose.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbDispose.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbDispose.ShowContextMenu = False
        Me.cmbDispose.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbDispose.Size = New System.Drawing.Size(61, 20)
        Me.cmbDispose.TabIndex = 29
        Me.cmbDispose.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbDispose.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbDispose.Value = ""
        '
        'numM_noF
        '
        Me.numM_noF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.numM_noF.DisabledBackColor = System.Drawing.Color.White
        Me.numM_noF.DisabledForeColor = System.Drawing.Color.Black
        Me.numM_noF.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("00000000000", "", "", "-", "", " ", "")
        Me.numM_noF.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.numM_noF.Format = New GrapeCity.Win.Input.NumberFormat("###########", "", "", "-", "", "", "")
        Me.numM_noF.Location = New System.Drawing.Point(82, 26)
        Me.numM_noF.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.numM_noF.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numM_noF.Name = "numM_noF"
        Me.numM_noF.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.numM_noF.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.numM_noF.Size = New System.Drawing.Size(125, 20)
        Me.numM_noF.TabIndex = 2
        Me.numM_noF.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.numM_noF.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.numM_noF.Value = Nothing
        '
        'numM_noT
        '
        Me.numM_noT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.numM_noT.DisabledBackColor = System.Drawing.Color.White
        Me.numM_noT.DisabledForeColor = System.Drawing.Color.Black
        Me.numM_noT.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("00000000000", "", "", "-", "", " ", "")
        Me.numM_noT.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.numM_noT.Format = New GrapeCity.Win.Input.NumberFormat("###########", "", "", "-", "", "", "")
        Me.numM_noT.Location = New System.Drawing.Point(231, 26)
        Me.numM_noT.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.numM_noT.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numM_noT.Name = "numM_noT"
        Me.numM_noT.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.numM_noT.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.numM_noT.Size = New System.Drawing.Size(125, 20)
        Me.numM_noT.TabIndex = 3
        Me.numM_noT.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.numM_noT.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.numM_noT.Value = Nothing
        '
        'cmbClient
        '
        Me.cmbClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbClient.DescriptionAutoFit = False
        Me.cmbClient.DescriptionMember = "name"
        Me.cmbClient.DescriptionWidth = 250
        Me.cmbClient.DisabledBackColor = System.Drawing.Color.White
        Me.cmbClient.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbClient.DisplayMember = "name"
        Me.cmbClient.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.cmbClient.DropDownWidth = 320
        Me.cmbClient.Format = New GrapeCity.Win.Input.MaskFormat("\D*", "", "")
        Me.cmbClient.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbClient.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.FlatList
        Me.cmbClient.Location = New System.Drawing.Point(480, 3)
        Me.cmbClient.MaxDropDownItems = 25
        Me.cmbClient.Name = "cmbClient"
        Me.cmbClient.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbClient.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbClient.ShowContextMenu = False
        Me.cmbClient.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbClient.Size = New System.Drawing.Size(61, 20)
        Me.cmbClient.TabIndex = 21
        Me.cmbClient.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbClient.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbClient.Value = ""
        '
        'lblT3_date
        '
        Me.lblT3_date.BackColor = System.Drawing.Color.MidnightBlue
        Me.lblT3_date.ForeColor = System.Drawing.Color.White
        Me.lblT3_date.Location = New System.Drawing.Point(2, 95)
        Me.lblT3_date.Name = "lblT3_date"
        Me.lblT3_date.Size = New System.Drawing.Size(77, 20)
        Me.lblT3_date.TabIndex = 1232
        Me.lblT3_date.Text = "運搬終了日3"
        Me.lblT3_date.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'edtClient
        '
        Me.edtClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.edtClient.DisabledBackColor = System.Drawing.Color.White
        Me.edtClient.DisabledForeColor = System.Drawing.Color.Black
        Me.edtClient.Enabled = False
        Me.edtClient.Location = New System.Drawing.Point(543, 3)
        Me.edtClient.Name = "edtClient"
        Me.edtClient.SingleBorderColor = System.Drawing.Color.DarkGray
        Me.edtClient.Size = New System.Drawing.Size(245, 20)
        Me.edtClient.TabIndex = 51
        '
        'lblT3_dateKara
        '
        Me.lblT3_dateKara.AutoSize = True
        Me.lblT3_dateKara.Location = New System.Drawing.Point(210, 95)
        Me.lblT3_dateKara.Name = "lblT3_dateKara"
        Me.lblT3_dateKara.Size = New System.Drawing.Size(19, 15)
        Me.lblT3_dateKara.TabIndex = 21
        Me.lblT3_dateKara.Text = "～"
        '
        'cmbClientPlace
        '
        Me.cmbClientPlace.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbClientPlace.DescriptionAutoFit = False
        Me.cmbClientPlace.DescriptionMember = "name"
        Me.cmbClientPlace.DescriptionWidth = 250
        Me.cmbClientPlace.DisabledBackColor = System.Drawing.Color.White
        Me.cmbClientPlace.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbClientPlace.DisplayMember = "name"
        Me.cmbClientPlace.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.cmbClientPlace.DropDownWidth = 320
        Me.cmbClientPlace.Format = New GrapeCity.Win.Input.MaskFormat("\D*", "", "")
        Me.cmbClientPlace.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.FlatList
        Me.cmbClientPlace.Location = New System.Drawing.Point(480, 26)
        Me.cmbClientPlace.MaxDropDownItems = 25
        Me.cmbClientPlace.Name = "cmbClientPlace"
        Me.cmbClientPlace.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbClientPlace.ShowContextMenu = False
        Me.cmbClientPlace.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbClientPlace.Size = New System.Drawing.Size(61, 20)
        Me.cmbClientPlace.TabIndex = 22
        Me.cmbClientPlace.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbClientPlace.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbClientPlace.Value = ""
        '
        'dteT3_dateT
        '
        Me.dteT3_dateT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteT3_dateT.DisabledBackColor = System.Drawing.Color.White
        Me.dteT3_dateT.DisabledForeColor = System.Drawing.Color.Black
        Me.dteT3_dateT.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteT3_dateT.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.dteT3_dateT.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.dteT3_dateT.DropDownCalendar.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1868, 9, 8, 0, 0, 0, 0))
        Me.dteT3_dateT.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteT3_dateT.DropDownCalendar.UseHeaderFormat = True
        Me.dteT3_dateT.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteT3_dateT.Location = New System.Drawing.Point(231, 95)
        Me.dteT3_dateT.Name = "dteT3_dateT"
        Me.dteT3_dateT.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.dteT3_dateT.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteT3_dateT.Size = New System.Drawing.Size(125, 20)
        Me.dteT3_dateT.TabIndex = 9
        Me.dteT3_dateT.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.dteT3_dateT.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.dteT3_dateT.Value = Nothing
        '
        'edtClientPlace
        '
        Me.edtClientPlace.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.edtClientPlace.DisabledBackColor = System.Drawing.Color.White
        Me.edtClientPlace.DisabledForeColor = System.Drawing.Color.Black
        Me.edtClientPlace.Enabled = False
        Me.edtClientPlace.Location = New System.Drawing.Point(543, 26)
        Me.edtClientPlace.Name = "edtClientPlace"
        Me.edtClientPlace.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.edtClientPlace.SingleBorderColor = System.Drawing.Color.DarkGray
        Me.edtClientPlace.Size = New System.Drawing.Size(245, 20)
        Me.edtClientPlace.TabIndex = 23
        '
        'dteT3_dateF
        '
        Me.dteT3_dateF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteT3_dateF.DisabledBackColor = System.Drawing.Color.White
        Me.dteT3_dateF.DisabledForeColor = System.Drawing.Color.Black
        Me.dteT3_dateF.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteT3_dateF.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.dteT3_dateF.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.dteT3_dateF.DropDownCalendar.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1868, 9, 8, 0, 0, 0, 0))
        Me.dteT3_dateF.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteT3_dateF.DropDownCalendar.UseHeaderFormat = True
        Me.dteT3_dateF.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteT3_dateF.Location = New System.Drawing.Point(82, 95)
        Me.dteT3_dateF.Name = "dteT3_dateF"
        Me.dteT3_dateF.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.dteT3_dateF.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteT3_dateF.Size = New System.Drawing.Size(125, 20)
        Me.dteT3_dateF.TabIndex = 8
        Me.dteT3_dateF.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.dteT3_dateF.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.dteT3_dateF.Value = Nothing
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(210, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(19, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "～"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(210, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(19, 15)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "～"
        '
        'lblT2_date
        '
        Me.lblT2_date.BackColor = System.Drawing.Color.MidnightBlue
        Me.lblT2_date.ForeColor = System.Drawing.Color.White
        Me.lblT2_date.Location = New System.Drawing.Point(2, 72)
        Me.lblT2_date.Name = "lblT2_date"
        Me.lblT2_date.Size = New System.Drawing.Size(77, 20)
        Me.lblT2_date.TabIndex = 1227
        Me.lblT2_date.Text = "運搬終了日2"
        Me.lblT2_date.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbCarry
        '
        Me.cmbCarry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbCarry.DescriptionAutoFit = False
        Me.cmbCarry.DescriptionMember = "name"
        Me.cmbCarry.DescriptionWidth = 250
        Me.cmbCarry.DisabledBackColor = System.Drawing.Color.White
        Me.cmbCarry.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbCarry.DisplayMember = "name"
        Me.cmbCarry.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.cmbCarry.DropDownWidth = 320
        Me.cmbCarry.Format = New GrapeCity.Win.Input.MaskFormat("\D*", "", "")
        Me.cmbCarry.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbCarry.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.FlatList
        Me.cmbCarry.Location = New System.Drawing.Point(480, 49)
        Me.cmbCarry.MaxDropDownItems = 25
        Me.cmbCarry.Name = "cmbCarry"
        Me.cmbCarry.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbCarry.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbCarry.ShowContextMenu = False
        Me.cmbCarry.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbCarry.Size = New System.Drawing.Size(61, 20)
        Me.cmbCarry.TabIndex = 24
        Me.cmbCarry.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbCarry.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbCarry.Value = ""
        '
        'lblT2_dateKara
        '
        Me.lblT2_dateKara.AutoSize = True
        Me.lblT2_dateKara.Location = New System.Drawing.Point(210, 72)
        Me.lblT2_dateKara.Name = "lblT2_dateKara"
        Me.lblT2_dateKara.Size = New System.Drawing.Size(19, 15)
        Me.lblT2_dateKara.TabIndex = 17
        Me.lblT2_dateKara.Text = "～"
        '
        'dteT2_dateT
        '
        Me.dteT2_dateT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteT2_dateT.DisabledBackColor = System.Drawing.Color.White
        Me.dteT2_dateT.DisabledForeColor = System.Drawing.Color.Black
        Me.dteT2_dateT.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteT2_dateT.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.dteT2_dateT.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.dteT2_dateT.DropDownCalendar.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1868, 9, 8, 0, 0, 0, 0))
        Me.dteT2_dateT.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteT2_dateT.DropDownCalendar.UseHeaderFormat = True
        Me.dteT2_dateT.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteT2_dateT.Location = New System.Drawing.Point(231, 72)
        Me.dteT2_dateT.Name = "dteT2_dateT"
        Me.dteT2_dateT.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.dteT2_dateT.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteT2_dateT.Size = New System.Drawing.Size(125, 20)
        Me.dteT2_dateT.TabIndex = 7
        Me.dteT2_dateT.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.dteT2_dateT.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.dteT2_dateT.Value = Nothing
        '
        'edtCarry
        '
        Me.edtCarry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.edtCarry.DisabledBackColor = System.Drawing.Color.White
        Me.edtCarry.DisabledForeColor = System.Drawing.Color.Black
        Me.edtCarry.Enabled = False
        Me.edtCarry.Location = New System.Drawing.Point(543, 49)
        Me.edtCarry.Name = "edtCarry"
        Me.edtCarry.SingleBorderColor = System.Drawing.Color.DarkGray
        Me.edtCarry.Size = New System.Drawing.Size(245, 20)
        Me.edtCarry.TabIndex = 60
        '
        'dteT2_dateF
        '
        Me.dteT2_dateF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteT2_dateF.DisabledBackColor = System.Drawing.Color.White
        Me.dteT2_dateF.DisabledForeColor = System.Drawing.Color.Black
        Me.dteT2_dateF.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteT2_dateF.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.dteT2_dateF.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.dteT2_dateF.DropDownCalendar.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1868, 9, 8, 0, 0, 0, 0))
        Me.dteT2_dateF.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteT2_dateF.DropDownCalendar.UseHeaderFormat = True
        Me.dteT2_dateF.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteT2_dateF.Location = New System.Drawing.Point(82, 72)
        Me.dteT2_dateF.Name = "dteT2_dateF"
        Me.dteT2_dateF.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.dteT2_dateF.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteT2_dateF.Size = New System.Drawing.Size(125, 20)
        Me.dteT2_dateF.TabIndex = 6
        Me.dteT2_dateF.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.dteT2_dateF.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.dteT2_dateF.Value = Nothing
        '
        'edtDispose
        '
        Me.edtDispose.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.edtDispose.DisabledBackColor = System.Drawing.Color.White
        Me.edtDispose.DisabledForeColor = System.Drawing.Color.Black
        Me.edtDispose.Enabled = False
        Me.edtDispose.Location = New System.Drawing.Point(543, 164)
        Me.edtDispose.Name = "edtDispose"
        Me.edtDispose.SingleBorderColor = System.Drawing.Color.DarkGray
        Me.edtDispose.Size = New System.Drawing.Size(245, 20)
        Me.edtDispose.TabIndex = 83
        '
        'dteT_dateF
        '
        Me.dteT_dateF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteT_dateF.DisabledBackColor = System.Drawing.Color.White
        Me.dteT_dateF.DisabledForeColor = System.Drawing.Color.Black
        Me.dteT_dateF.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteT_dateF.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.dteT_dateF.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.dteT_dateF.DropDownCalendar.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1868, 9, 8, 0, 0, 0, 0))
        Me.dteT_dateF.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteT_dateF.DropDownCalendar.UseHeaderFormat = True
        Me.dteT_dateF.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteT_dateF.Location = New System.Drawing.Point(82, 49)
        Me.dteT_dateF.Name = "dteT_dateF"
        Me.dteT_dateF.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.dteT_dateF.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteT_dateF.Size = New System.Drawing.Size(125, 20)
        Me.dteT_dateF.TabIndex = 4
        Me.dteT_dateF.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.dteT_dateF.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.dteT_dateF.Value = Nothing
        '
        'btnKanaCarry3
        '
        Me.btnKanaCarry3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKanaCarry3.Location = New System.Drawing.Point(791, 93)
        Me.btnKanaCarry3.Name = "btnKanaCarry3"
        Me.btnKanaCarry3.Size = New System.Drawing.Size(59, 24)
        Me.btnKanaCarry3.TabIndex = 79
        Me.btnKanaCarry3.TabStop = False
        Me.btnKanaCarry3.Text = "検索(K)"
        Me.btnKanaCarry3.UseVisualStyleBackColor = True
        '
        'dteT_dateT
        '
        Me.dteT_dateT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteT_dateT.DisabledBackColor = System.Drawing.Color.White
        Me.dteT_dateT.DisabledForeColor = System.Drawing.Color.Black
        Me.dteT_dateT.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteT_dateT.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.dteT_dateT.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.dteT_dateT.DropDownCalendar.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1868, 9, 8, 0, 0, 0, 0))
        Me.dteT_dateT.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteT_dateT.DropDownCalendar.UseHeaderFormat = True
        Me.dteT_dateT.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteT_dateT.Location = New System.Drawing.Point(231, 49)
        Me.dteT_dateT.Name = "dteT_dateT"
        Me.dteT_dateT.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.dteT_dateT.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteT_dateT.Size = New System.Drawing.Size(125, 20)
        Me.dteT_dateT.TabIndex = 5
        Me.dteT_dateT.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.dteT_dateT.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.dteT_dateT.Value = Nothing
        '
        'lblCarry3
        '
        Me.lblCarry3.BackColor = System.Drawing.Color.MidnightBlue
        Me.lblCarry3.ForeColor = System.Drawing.Color.White
        Me.lblCarry3.Location = New System.Drawing.Point(378, 95)
        Me.lblCarry3.Name = "lblCarry3"
        Me.lblCarry3.Size = New System.Drawing.Size(99, 20)
        Me.lblCarry3.TabIndex = 75
        Me.lblCarry3.Text = "運搬受託者3"
        Me.lblCarry3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(210, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(19, 15)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "～"
        '
        'edtCarry3
        '
        Me.edtCarry3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.edtCarry3.DisabledBackColor = System.Drawing.Color.White
        Me.edtCarry3.DisabledForeColor = System.Drawing.Color.Black
        Me.edtCarry3.Enabled = False
        Me.edtCarry3.Location = New System.Drawing.Point(543, 95)
        Me.edtCarry3.Name = "edtCarry3"
        Me.edtCarry3.SingleBorderColor = System.Drawing.Color.DarkGray
        Me.edtCarry3.Size = New System.Drawing.Size(245, 20)
        Me.edtCarry3.TabIndex = 78
        '
        'dteS_dateF
        '
        Me.dteS_dateF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteS_dateF.DisabledBackColor = System.Drawing.Color.White
        Me.dteS_dateF.DisabledForeColor = System.Drawing.Color.Black
        Me.dteS_dateF.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteS_dateF.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.dteS_dateF.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.dteS_dateF.DropDownCalendar.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1868, 9, 8, 0, 0, 0, 0))
        Me.dteS_dateF.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteS_dateF.DropDownCalendar.UseHeaderFormat = True
        Me.dteS_dateF.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteS_dateF.Location = New System.Drawing.Point(82, 164)
        Me.dteS_dateF.Name = "dteS_dateF"
        Me.dteS_dateF.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.dteS_dateF.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteS_dateF.Size = New System.Drawing.Size(125, 20)
        Me.dteS_dateF.TabIndex = 14
        Me.dteS_dateF.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.dteS_dateF.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.dteS_dateF.Value = Nothing
        '
        'cmbCarry3
        '
        Me.cmbCarry3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbCarry3.DescriptionAutoFit = False
        Me.cmbCarry3.DescriptionMember = "name"
        Me.cmbCarry3.DescriptionWidth = 250
        Me.cmbCarry3.DisabledBackColor = System.Drawing.Color.White
        Me.cmbCarry3.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbCarry3.DisplayMember = "name"
        Me.cmbCarry3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.cmbCarry3.DropDownWidth = 320
        Me.cmbCarry3.Format = New GrapeCity.Win.Input.MaskFormat("\D*", "", "")
        Me.cmbCarry3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbCarry3.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.FlatList
        Me.cmbCarry3.Location = New System.Drawing.Point(480, 95)
        Me.cmbCarry3.MaxDropDownItems = 25
        Me.cmbCarry3.Name = "cmbCarry3"
        Me.cmbCarry3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbCarry3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbCarry3.ShowContextMenu = False
        Me.cmbCarry3.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbCarry3.Size = New System.Drawing.Size(61, 20)
        Me.cmbCarry3.TabIndex = 26
        Me.cmbCarry3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbCarry3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbCarry3.Value = ""
        '
        'dteS_dateT
        '
        Me.dteS_dateT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteS_dateT.DisabledBackColor = System.Drawing.Color.White
        Me.dteS_dateT.DisabledForeColor = System.Drawing.Color.Black
        Me.dteS_dateT.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteS_dateT.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.dteS_dateT.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.dteS_dateT.DropDownCalendar.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1868, 9, 8, 0, 0, 0, 0))
        Me.dteS_dateT.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteS_dateT.DropDownCalendar.UseHeaderFormat = True
        Me.dteS_dateT.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteS_dateT.Location = New System.Drawing.Point(231, 164)
        Me.dteS_dateT.Name = "dteS_dateT"
        Me.dteS_dateT.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.dteS_dateT.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteS_dateT.Size = New System.Drawing.Size(125, 20)
        Me.dteS_dateT.TabIndex = 15
        Me.dteS_dateT.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.dteS_dateT.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.dteS_dateT.Value = Nothing
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(210, 164)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(19, 15)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "～"
        '
        'dteSs_dateF
        '
        Me.dteSs_dateF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteSs_dateF.DisabledBackColor = System.Drawing.Color.White
        Me.dteSs_dateF.DisabledForeColor = System.Drawing.Color.Black
        Me.dteSs_dateF.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteSs_dateF.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.dteSs_dateF.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.dteSs_dateF.DropDownCalendar.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1868, 9, 8, 0, 0, 0, 0))
        Me.dteSs_dateF.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteSs_dateF.DropDownCalendar.UseHeaderFormat = True
        Me.dteSs_dateF.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteSs_dateF.Location = New System.Drawing.Point(82, 187)
        Me.dteSs_dateF.Name = "dteSs_dateF"
        Me.dteSs_dateF.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.dteSs_dateF.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteSs_dateF.Size = New System.Drawing.Size(125, 20)
        Me.dteSs_dateF.TabIndex = 16
        Me.dteSs_dateF.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.dteSs_dateF.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.dteSs_dateF.Value = Nothing
        '
        'dteSs_dateT
        '
        Me.dteSs_dateT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteSs_dateT.DisabledBackColor = System.Drawing.Color.White
        Me.dteSs_dateT.DisabledForeColor = System.Drawing.Color.Black
        Me.dteSs_dateT.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteSs_dateT.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.dteSs_dateT.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.dteSs_dateT.DropDownCalendar.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1868, 9, 8, 0, 0, 0, 0))
        Me.dteSs_dateT.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteSs_dateT.DropDownCalendar.UseHeaderFormat = True
        Me.dteSs_dateT.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteSs_dateT.Location = New System.Drawing.Point(231, 187)
        Me.dteSs_dateT.Name = "dteSs_dateT"
        Me.dteSs_dateT.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.dteSs_dateT.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteSs_dateT.Size = New System.Drawing.Size(125, 20)
        Me.dteSs_dateT.TabIndex = 17
        Me.dteSs_dateT.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.dteSs_dateT.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.dteSs_dateT.Value = Nothing
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(210, 187)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(19, 15)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "～"
        '
        'lblClient
        '
        Me.lblClient.BackColor = System.Drawing.Color.MidnightBlue
        Me.lblClient.ForeColor = System.Drawing.Color.White
        Me.lblClient.Location = New System.Drawing.Point(378, 3)
        Me.lblClient.Name = "lblClient"
        Me.lblClient.Size = New System.Drawing.Size(99, 20)
        Me.lblClient.TabIndex = 48
        Me.lblClient.Text = "排出事業者"
        Me.lblClient.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnKanaCarry2
        '
        Me.btnKanaCarry2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKanaCarry2.Location = New System.Drawing.Point(791, 70)
        Me.btnKanaCarry2.Name = "btnKanaCarry2"
        Me.btnKanaCarry2.Size = New System.Drawing.Size(59, 24)
        Me.btnKanaCarry2.TabIndex = 70
        Me.btnKanaCarry2.TabStop = False
        Me.btnKanaCarry2.Text = "検索(K)"
        Me.btnKanaCarry2.UseVisualStyleBackColor = True
        '
        'lblClientPlace
        '
        Me.lblClientPlace.BackColor = System.Drawing.Color.MidnightBlue
        Me.lblClientPlace.ForeColor = System.Drawing.Color.White
        Me.lblClientPlace.Location = New System.Drawing.Point(378, 26)
        Me.lblClientPlace.Name = "lblClientPlace"
        Me.lblClientPlace.Size = New System.Drawing.Size(99, 20)
        Me.lblClientPlace.TabIndex = 53
        Me.lblClientPlace.Text = "排出事業場"
        Me.lblClientPlace.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCarry2
        '
        Me.lblCarry2.BackColor = System.Drawing.Color.MidnightBlue
        Me.lblCarry2.ForeColor = System.Drawing.Color.White
        Me.lblCarry2.Location = New System.Drawing.Point(378, 72)
        Me.lblCarry2.Name = "lblCarry2"
        Me.lblCarry2.Size = New System.Drawing.Size(99, 20)
        Me.lblCarry2.TabIndex = 66
        Me.lblCarry2.Text = "運搬受託者2"
        Me.lblCarry2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCarry
        '
        Me.lblCarry.BackColor = System.Drawing.Color.MidnightBlue
        Me.lblCarry.ForeColor = System.Drawing.Color.White
        Me.lblCarry.Location = New System.Drawing.Point(378, 49)
        Me.lblCarry.Name = "lblCarry"
        Me.lblCarry.Size = New System.Drawing.Size(99, 20)
        Me.lblCarry.TabIndex = 57
        Me.lblCarry.Text = "運搬受託者1"
        Me.lblCarry.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'edtCarry2
        '
        Me.edtCarry2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.edtCarry2.DisabledBackColor = System.Drawing.Color.White
        Me.edtCarry2.DisabledForeColor = System.Drawing.Color.Black
        Me.edtCarry2.Enabled = False
        Me.edtCarry2.Location = New System.Drawing.Point(543, 72)
        Me.edtCarry2.Name = "edtCarry2"
        Me.edtCarry2.SingleBorderColor = System.Drawing.Color.DarkGray
        Me.edtCarry2.Size = New System.Drawing.Size(245, 20)
        Me.edtCarry2.TabIndex = 69
        '
        'lblDispose
        '
        Me.lblDispose.BackColor = System.Drawing.Color.MidnightBlue
        Me.lblDispose.ForeColor = System.Drawing.Color.White
        Me.lblDispose.Location = New System.Drawing.Point(378, 164)
        Me.lblDispose.Name = "lblDispose"
        Me.lblDispose.Size = New System.Drawing.Size(99, 20)
        Me.lblDispose.TabIndex = 80
        Me.lblDispose.Text = "処分受託者"
        Me.lblDispose.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbCarry2
        '
        Me.cmbCarry2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbCarry2.DescriptionAutoFit = False
        Me.cmbCarry2.DescriptionMember = "name"
        Me.cmbCarry2.DescriptionWidth = 250
        Me.cmbCarry2.DisabledBackColor = System.Drawing.Color.White
        Me.cmbCarry2.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbCarry2.DisplayMember = "name"
        Me.cmbCarry2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.cmbCarry2.DropDownWidth = 320
        Me.cmbCarry2.Format = New GrapeCity.Win.Input.MaskFormat("\D*", "", "")
        Me.cmbCarry2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbCarry2.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.FlatList
        Me.cmbCarry2.Location = New System.Drawing.Point(480, 72)
        Me.cmbCarry2.MaxDropDownItems = 25
        Me.cmbCarry2.Name = "cmbCarry2"
        Me.cmbCarry2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbCarry2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbCarry2.ShowContextMenu = False
        Me.cmbCarry2.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbCarry2.Size = New System.Drawing.Size(61, 20)
        Me.cmbCarry2.TabIndex = 25
        Me.cmbCarry2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbCarry2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbCarry2.Value = ""
        '
        'lblM_noStart
        '
        Me.lblM_noStart.BackColor = System.Drawing.Color.MidnightBlue
        Me.lblM_noStart.ForeColor = System.Drawing.Color.White
        Me.lblM_noStart.Location = New System.Drawing.Point(2, 26)
        Me.lblM_noStart.Name = "lblM_noStart"
        Me.lblM_noStart.Size = New System.Drawing.Size(77, 20)
        Me.lblM_noStart.TabIndex = 37
        Me.lblM_noStart.Text = "ﾏﾆﾌｪｽﾄ番号"
        Me.lblM_noStart.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT_dateStart
        '
        Me.lblT_dateStart.BackColor = System.Drawing.Color.MidnightBlue
        Me.lblT_dateStart.ForeColor = System.Drawing.Color.White
        Me.lblT_dateStart.Location = New System.Drawing.Point(2, 49)
        Me.lblT_dateStart.Name = "lblT_dateStart"
        Me.lblT_dateStart.Size = New System.Drawing.Size(77, 20)
        Me.lblT_dateStart.TabIndex = 39
        Me.lblT_dateStart.Text = "運搬終了日1"
        Me.lblT_dateStart.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblS_dateStart
        '
        Me.lblS_dateStart.BackColor = System.Drawing.Color.MidnightBlue
        Me.lblS_dateStart.ForeColor = System.Drawing.Color.White
        Me.lblS_dateStart.Location = New System.Drawing.Point(2, 164)
        Me.lblS_dateStart.Name = "lblS_dateStart"
        Me.lblS_dateStart.Size = New System.Drawing.Size(77, 20)
        Me.lblS_dateStart.TabIndex = 40
        Me.lblS_dateStart.Text = "処分終了日"
        Me.lblS_dateStart.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblM_dateStart
        '
        Me.lblM_dateStart.BackColor = System.Drawing.Color.MidnightBlue
        Me.lblM_dateStart.ForeColor = System.Drawing.Color.White
        Me.lblM_dateStart.Location = New System.Drawing.Point(2, 3)
        Me.lblM_dateStart.Name = "lblM_dateStart"
        Me.lblM_dateStart.Size = New System.Drawing.Size(77, 20)
        Me.lblM_dateStart.TabIndex = 41
        Me.lblM_dateStart.Text = "引渡日"
        Me.lblM_dateStart.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSs_dateStart
        '
        Me.lblSs_dateStart.BackColor = System.Drawing.Color.MidnightBlue
        Me.lblSs_dateStart.ForeColor = System.Drawing.Color.White
        Me.lblSs_dateStart.Location = New System.Drawing.Point(2, 187)
        Me.lblSs_dateStart.Name = "lblSs_dateStart"
        Me.lblSs_dateStart.Size = New System.Drawing.Size(77, 20)
        Me.lblSs_dateStart.TabIndex = 42
        Me.lblSs_dateStart.Text = "最終終了日"
        Me.lblSs_dateStart.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(2, 210)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(77, 20)
        Me.Label9.TabIndex = 46
        Me.Label9.Text = "更新日"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(210, 210)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(19, 15)
        Me.Label10.TabIndex = 32
        Me.Label10.Text = "～"
        '
        'dteU_dateF
        '
        Me.dteU_dateF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteU_dateF.DisabledBackColor = System.Drawing.Color.White
        Me.dteU_dateF.DisabledForeColor = System.Drawing.Color.Black
        Me.dteU_dateF.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteU_dateF.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.dteU_dateF.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.dteU_dateF.DropDownCalendar.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1868, 9, 8, 0, 0, 0, 0))
        Me.dteU_dateF.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteU_dateF.DropDownCalendar.UseHeaderFormat = True
        Me.dteU_dateF.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteU_dateF.Location = New System.Drawing.Point(82, 210)
        Me.dteU_dateF.Name = "dteU_dateF"
        Me.dteU_dateF.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.dteU_dateF.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteU_dateF.Size = New System.Drawing.Size(125, 20)
        Me.dteU_dateF.TabIndex = 18
        Me.dteU_dateF.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.dteU_dateF.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.dteU_dateF.Value = Nothing
        '
        'dteU_dateT
        '
        Me.dteU_dateT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteU_dateT.DisabledBackColor = System.Drawing.Color.White
        Me.dteU_dateT.DisabledForeColor = System.Drawing.Color.Black
        Me.dteU_dateT.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteU_dateT.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.dteU_dateT.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.dteU_dateT.DropDownCalendar.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1868, 9, 8, 0, 0, 0, 0))
        Me.dteU_dateT.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteU_dateT.DropDownCalendar.UseHeaderFormat = True
        Me.dteU_dateT.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteU_dateT.Location = New System.Drawing.Point(231, 210)
        Me.dteU_dateT.Name = "dteU_dateT"
        Me.dteU_dateT.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.dteU_dateT.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteU_dateT.Size = New System.Drawing.Size(125, 20)
        Me.dteU_dateT.TabIndex = 19
        Me.dteU_dateT.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.dteU_dateT.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.dteU_dateT.Value = Nothing
        '
        'btnFindName
        '
        Me.btnFindName.Location = New System.Drawing.Point(790, 208)
        Me.btnFindName.Name = "btnFindName"
        Me.btnFindName.Size = New System.Drawing.Size(59, 24)
        Me.btnFindName.TabIndex = 92
        Me.btnFindName.TabStop = False
        Me.btnFindName.Text = "検索(K)"
        Me.btnFindName.UseVisualStyleBackColor = True
        '
        'btnKanaDispose
        '
        Me.btnKanaDispose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKanaDispose.Location = New System.Drawing.Point(791, 162)
        Me.btnKanaDispose.Name = "btnKanaDispose"
        Me.btnKanaDispose.Size = New System.Drawing.Size(59, 24)
        Me.btnKanaDispose.TabIndex = 84
        Me.btnKanaDispose.TabStop = False
        Me.btnKanaDispose.Text = "検索(K)"
        Me.btnKanaDispose.UseVisualStyleBackColor = True
        '
        'cmbShobun
        '
        Me.cmbShobun.AutoDropDown = True
        Me.cmbShobun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbShobun.DescriptionAutoFit = False
        Me.cmbShobun.DescriptionMember = "name"
        Me.cmbShobun.DisabledBackColor = System.Drawing.Color.White
        Me.cmbShobun.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbShobun.DisplayMember = "name"
        Me.cmbShobun.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.cmbShobun.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbShobun.DropDownWidth = 159
        Me.cmbShobun.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.FlatList
        Me.cmbShobun.Location = New System.Drawing.Point(629, 256)
        Me.cmbShobun.MaxDropDownItems = 25
        Me.cmbShobun.Name = "cmbShobun"
        Me.cmbShobun.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbShobun.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbShobun.ShowContextMenu = False
        Me.cmbShobun.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbShobun.Size = New System.Drawing.Size(159, 20)
        Me.cmbShobun.TabIndex = 34
        Me.cmbShobun.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.cmbShobun.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbShobun.Value = ""
        '
        'btnKanaCarry
        '
        Me.btnKanaCarry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKanaCarry.Location = New System.Drawing.Point(791, 47)
        Me.btnKanaCarry.Name = "btnKanaCarry"
        Me.btnKanaCarry.Size = New System.Drawing.Size(59, 24)
        Me.btnKanaCarry.TabIndex = 61
        Me.btnKanaCarry.TabStop = False
        Me.btnKanaCarry.Text = "検索(K)"
        Me.btnKanaCarry.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(544, 256)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(82, 20)
        Me.Label20.TabIndex = 96
        Me.Label20.Text = "処分方法"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnKanaClient
        '
        Me.btnKanaClient.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKanaClient.Location = New System.Drawing.Point(791, 1)
        Me.btnKanaClient.Name = "btnKanaClient"
        Me.btnKanaClient.Size = New System.Drawing.Size(59, 24)
        Me.btnKanaClient.TabIndex = 52
        Me.btnKanaClient.TabStop = False
        Me.btnKanaClient.Text = "検索(K)"
        Me.btnKanaClient.UseVisualStyleBackColor = True
        '
        'cmbShori
        '
        Me.cmbShori.AutoDropDown = True
        Me.cmbShori.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbShori.DescriptionAutoFit = False
        Me.cmbShori.DescriptionMember = "name"
        Me.cmbShori.DisabledBackColor = System.Drawing.Color.White
        Me.cmbShori.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbShori.DisplayMember = "name"
        Me.cmbShori.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.cmbShori.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbShori.DropDownWidth = 65
        Me.cmbShori.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.FlatList
        Me.cmbShori.Location = New System.Drawing.Point(480, 256)
        Me.cmbShori.MaxDropDownItems = 25
        Me.cmbShori.Name = "cmbShori"
        Me.cmbShori.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbShori.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbShori.ShowContextMenu = False
        Me.cmbShori.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbShori.Size = New System.Drawing.Size(61, 20)
        Me.cmbShori.TabIndex = 33
        Me.cmbShori.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.cmbShori.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbShori.Value = ""
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(378, 256)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(99, 20)
        Me.Label19.TabIndex = 93
        Me.Label19.Text = "処理区分"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'edtDisposePlace
        '
        Me.edtDisposePlace.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.edtDisposePlace.DisabledBackColor = System.Drawing.Color.White
        Me.edtDisposePlace.DisabledForeColor = System.Drawing.Color.Black
        Me.edtDisposePlace.Enabled = False
        Me.edtDisposePlace.Location = New System.Drawing.Point(543, 187)
        Me.edtDisposePlace.Name = "edtDisposePlace"
        Me.edtDisposePlace.SingleBorderColor = System.Drawing.Color.DarkGray
        Me.edtDisposePlace.Size = New System.Drawing.Size(245, 20)
        Me.edtDisposePlace.TabIndex = 88
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(378, 187)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(99, 20)
        Me.Label18.TabIndex = 85
        Me.Label18.Text = "処分場"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbDisposePlace
        '
        Me.cmbDisposePlace.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbDisposePlace.DescriptionAutoFit = False
        Me.cmbDisposePlace.DescriptionMember = "name"
        Me.cmbDisposePlace.DescriptionWidth = 250
        Me.cmbDisposePlace.DisabledBackColor = System.Drawing.Color.White
        Me.cmbDisposePlace.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbDisposePlace.DisplayMember = "name"
        Me.cmbDisposePlace.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.cmbDisposePlace.DropDownWidth = 320
        Me.cmbDisposePlace.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.FlatList
        Me.cmbDisposePlace.Location = New System.Drawing.Point(480, 187)
        Me.cmbDisposePlace.MaxDropDownItems = 25
        Me.cmbDisposePlace.Name = "cmbDisposePlace"
        Me.cmbDisposePlace.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbDisposePlace.ShowContextMenu = False
        Me.cmbDisposePlace.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbDisposePlace.Size = New System.Drawing.Size(61, 20)
        Me.cmbDisposePlace.TabIndex = 30
        Me.cmbDisposePlace.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbDisposePlace.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbDisposePlace.Value = ""
        '
        'cmdDo
        '
        Me.cmdDo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdDo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdDo.Location = New System.Drawing.Point(580, 318)
        Me.cmdDo.Name = "cmdDo"
        Me.cmdDo.Size = New System.Drawing.Size(101, 28)
        Me.cmdDo.TabIndex = 2
        Me.cmdDo.Text = "確定"
        Me.cmdDo.UseVisualStyleBackColor = True
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdClose.Location = New System.Drawing.Point(702, 318)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(101, 28)
        Me.cmdClose.TabIndex = 3
        Me.cmdClose.Text = "閉じる"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClear.Location = New System.Drawing.Point(458, 318)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(101, 28)
        Me.btnClear.TabIndex = 1
        Me.btnClear.Text = "条件クリア"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'frmFindDownload
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(864, 361)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.cmdDo)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.contMani)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(870, 400)
        Me.Name = "frmFindDownload"
        Me.Text = "絞込み"
        Me.contMani.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.cmbManiKind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtKind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbKind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCarry5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCarry5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCarry4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCarry4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteT5_dateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteT5_dateF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteT4_dateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteT4_dateF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteM_dateF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteM_dateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDispose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numM_noF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numM_noT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbClient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtClient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbClientPlace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteT3_dateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtClientPlace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteT3_dateF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCarry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteT2_dateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCarry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteT2_dateF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDispose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteT_dateF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteT_dateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCarry3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteS_dateF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCarry3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteS_dateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteSs_dateF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteSs_dateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCarry2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCarry2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteU_dateF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteU_dateT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbShobun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbShori, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDisposePlace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDisposePlace, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
