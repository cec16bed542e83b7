Partial Class frmHimoFind
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHimoFind))
        Me.grpSearch = New System.Windows.Forms.GroupBox()
        Me.cmbHimoChk = New GrapeCity.Win.Input.Combo()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.btnSSkana = New System.Windows.Forms.Button()
        Me.btnSkana = New System.Windows.Forms.Button()
        Me.btnTkana = New System.Windows.Forms.Button()
        Me.btnHkana = New System.Windows.Forms.Button()
        Me.edtOrdEnd = New GrapeCity.Win.Input.Edit()
        Me.edtOrdSta = New GrapeCity.Win.Input.Edit()
        Me.edtCount = New GrapeCity.Win.Input.Edit()
        Me.rbnTransOff = New System.Windows.Forms.RadioButton()
        Me.rbnTransOn = New System.Windows.Forms.RadioButton()
        Me.numMnoEnd = New GrapeCity.Win.Input.Number()
        Me.numMnoSta = New GrapeCity.Win.Input.Number()
        Me.edtSname = New GrapeCity.Win.Input.Edit()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.cmbScode = New GrapeCity.Win.Input.Combo()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.cmbUncode = New GrapeCity.Win.Input.Combo()
        Me.cmbComp = New GrapeCity.Win.Input.Combo()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.numQuant = New GrapeCity.Win.Input.Number()
        Me.cmbNcode = New GrapeCity.Win.Input.Combo()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.cmbKcode = New GrapeCity.Win.Input.Combo()
        Me.edtSSname = New GrapeCity.Win.Input.Edit()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.cmbSScode = New GrapeCity.Win.Input.Combo()
        Me.edtTname = New GrapeCity.Win.Input.Edit()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cmbTcode = New GrapeCity.Win.Input.Combo()
        Me.edtJname = New GrapeCity.Win.Input.Edit()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cmbJcode = New GrapeCity.Win.Input.Combo()
        Me.edtHname = New GrapeCity.Win.Input.Edit()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cmbHcode = New GrapeCity.Win.Input.Combo()
        Me.cmbShcode = New GrapeCity.Win.Input.Combo()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cmbCocode = New GrapeCity.Win.Input.Combo()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.numKeyEnd = New GrapeCity.Win.Input.Number()
        Me.numKeySta = New GrapeCity.Win.Input.Number()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.dteUdateEnd = New GrapeCity.Win.Input.Date()
        Me.dteUdateSta = New GrapeCity.Win.Input.Date()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.dteSSdateEnd = New GrapeCity.Win.Input.Date()
        Me.dteSSdateSta = New GrapeCity.Win.Input.Date()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.dteSdateEnd = New GrapeCity.Win.Input.Date()
        Me.dteSdateSta = New GrapeCity.Win.Input.Date()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dteTdateEnd = New GrapeCity.Win.Input.Date()
        Me.dteTdateSta = New GrapeCity.Win.Input.Date()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dteMdateEnd = New GrapeCity.Win.Input.Date()
        Me.dteMdateSta = New GrapeCity.Win.Input.Date()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnAgre = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.dgvMani = New System.Windows.Forms.DataGridView()
        Me.key_num = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.m_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.m_no = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ord_no = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kind_code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.name_code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.name_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.quant = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.un_code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.un_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.h_code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.h_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.j_code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.j_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.t_code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.t_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s_code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.co_code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.co_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sh_code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sh_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.t_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.s_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ss_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.u_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.u_tanto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.u_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipMsg = New GrapeCity.Win.Input.BalloonTip()
        Me.dteMdate = New GrapeCity.Win.Input.Date()
        Me.lblMdate = New System.Windows.Forms.Label()
        Me.grpSearch.SuspendLayout()
        CType(Me.cmbHimoChk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtOrdEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtOrdSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMnoEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMnoSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtSname, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbScode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbUncode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbComp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numQuant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbNcode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbKcode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtSSname, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSScode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTname, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTcode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtJname, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbJcode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtHname, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbHcode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbShcode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCocode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numKeyEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numKeySta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteUdateEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteUdateSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteSSdateEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteSSdateSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteSdateEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteSdateSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteTdateEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteTdateSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteMdateEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteMdateSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvMani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteMdate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpSearch
        '
        Me.grpSearch.Controls.Add(Me.lblMdate)
        Me.grpSearch.Controls.Add(Me.dteMdate)
        Me.grpSearch.Controls.Add(Me.cmbHimoChk)
        Me.grpSearch.Controls.Add(Me.Label27)
        Me.grpSearch.Controls.Add(Me.btnSSkana)
        Me.grpSearch.Controls.Add(Me.btnSkana)
        Me.grpSearch.Controls.Add(Me.btnTkana)
        Me.grpSearch.Controls.Add(Me.btnHkana)
        Me.grpSearch.Controls.Add(Me.edtOrdEnd)
        Me.grpSearch.Controls.Add(Me.edtOrdSta)
        Me.grpSearch.Controls.Add(Me.edtCount)
        Me.grpSearch.Controls.Add(Me.rbnTransOff)
        Me.grpSearch.Controls.Add(Me.rbnTransOn)
        Me.grpSearch.Controls.Add(Me.numMnoEnd)
        Me.grpSearch.Controls.Add(Me.numMnoSta)
        Me.grpSearch.Controls.Add(Me.edtSname)
        Me.grpSearch.Controls.Add(Me.Label26)
        Me.grpSearch.Controls.Add(Me.cmbScode)
        Me.grpSearch.Controls.Add(Me.Label25)
        Me.grpSearch.Controls.Add(Me.Label24)
        Me.grpSearch.Controls.Add(Me.cmbUncode)
        Me.grpSearch.Controls.Add(Me.cmbComp)
        Me.grpSearch.Controls.Add(Me.Label23)
        Me.grpSearch.Controls.Add(Me.numQuant)
        Me.grpSearch.Controls.Add(Me.cmbNcode)
        Me.grpSearch.Controls.Add(Me.Label22)
        Me.grpSearch.Controls.Add(Me.cmbKcode)
        Me.grpSearch.Controls.Add(Me.edtSSname)
        Me.grpSearch.Controls.Add(Me.Label21)
        Me.grpSearch.Controls.Add(Me.cmbSScode)
        Me.grpSearch.Controls.Add(Me.edtTname)
        Me.grpSearch.Controls.Add(Me.Label20)
        Me.grpSearch.Controls.Add(Me.cmbTcode)
        Me.grpSearch.Controls.Add(Me.edtJname)
        Me.grpSearch.Controls.Add(Me.Label19)
        Me.grpSearch.Controls.Add(Me.cmbJcode)
        Me.grpSearch.Controls.Add(Me.edtHname)
        Me.grpSearch.Controls.Add(Me.Label18)
        Me.grpSearch.Controls.Add(Me.cmbHcode)
        Me.grpSearch.Controls.Add(Me.cmbShcode)
        Me.grpSearch.Controls.Add(Me.Label17)
        Me.grpSearch.Controls.Add(Me.cmbCocode)
        Me.grpSearch.Controls.Add(Me.Label16)
        Me.grpSearch.Controls.Add(Me.Label15)
        Me.grpSearch.Controls.Add(Me.numKeyEnd)
        Me.grpSearch.Controls.Add(Me.numKeySta)
        Me.grpSearch.Controls.Add(Me.Label13)
        Me.grpSearch.Controls.Add(Me.dteUdateEnd)
        Me.grpSearch.Controls.Add(Me.dteUdateSta)
        Me.grpSearch.Controls.Add(Me.Label14)
        Me.grpSearch.Controls.Add(Me.Label11)
        Me.grpSearch.Controls.Add(Me.dteSSdateEnd)
        Me.grpSearch.Controls.Add(Me.dteSSdateSta)
        Me.grpSearch.Controls.Add(Me.Label12)
        Me.grpSearch.Controls.Add(Me.Label9)
        Me.grpSearch.Controls.Add(Me.dteSdateEnd)
        Me.grpSearch.Controls.Add(Me.dteSdateSta)
        Me.grpSearch.Controls.Add(Me.Label10)
        Me.grpSearch.Controls.Add(Me.Label6)
        Me.grpSearch.Controls.Add(Me.dteTdateEnd)
        Me.grpSearch.Controls.Add(Me.dteTdateSta)
        Me.grpSearch.Controls.Add(Me.Label8)
        Me.grpSearch.Controls.Add(Me.Label5)
        Me.grpSearch.Controls.Add(Me.Label4)
        Me.grpSearch.Controls.Add(Me.Label3)
        Me.grpSearch.Controls.Add(Me.Label7)
        Me.grpSearch.Controls.Add(Me.Label1)
        Me.grpSearch.Controls.Add(Me.dteMdateEnd)
        Me.grpSearch.Controls.Add(Me.dteMdateSta)
        Me.grpSearch.Controls.Add(Me.Label2)
        Me.grpSearch.Controls.Add(Me.btnClear)
        Me.grpSearch.Controls.Add(Me.btnCancel)
        Me.grpSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.grpSearch.Location = New System.Drawing.Point(12, 12)
        Me.grpSearch.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.grpSearch.Name = "grpSearch"
        Me.grpSearch.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpSearch.Size = New System.Drawing.Size(987, 280)
        Me.grpSearch.TabIndex = 0
        Me.grpSearch.TabStop = False
        Me.grpSearch.Text = "マニフェスト検索条件"
        '
        'cmbHimoChk
        '
        Me.cmbHimoChk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbHimoChk.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.cmbHimoChk.DescriptionAutoFit = False
        Me.cmbHimoChk.DescriptionMember = "name"
        Me.cmbHimoChk.DescriptionWidth = 182
        Me.cmbHimoChk.DisabledBackColor = System.Drawing.Color.White
        Me.cmbHimoChk.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbHimoChk.DisplayMember = "name"
        Me.cmbHimoChk.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.VisibleWhenHover, System.Windows.Forms.FlatStyle.System)
        Me.cmbHimoChk.DropDownShadow = True
        Me.cmbHimoChk.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHimoChk.DropDownWidth = 100
        Me.cmbHimoChk.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "有価含む", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "有価除く", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cmbHimoChk.Location = New System.Drawing.Point(109, 203)
        Me.cmbHimoChk.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbHimoChk.MaxDropDownItems = 30
        Me.cmbHimoChk.Name = "cmbHimoChk"
        Me.cmbHimoChk.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbHimoChk.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.cmbHimoChk.ShowContextMenu = False
        Me.cmbHimoChk.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbHimoChk.Size = New System.Drawing.Size(120, 20)
        Me.cmbHimoChk.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.cmbHimoChk.TabIndex = 113
        Me.cmbHimoChk.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.cmbHimoChk.TextMargins = New GrapeCity.Win.Input.Margins(3, 1, 1, 1)
        Me.cmbHimoChk.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cmbHimoChk.Value = ""
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(6, 203)
        Me.Label27.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(100, 20)
        Me.Label27.TabIndex = 112
        Me.Label27.Text = "ひも付けチェック"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSSkana
        '
        Me.btnSSkana.Location = New System.Drawing.Point(894, 134)
        Me.btnSSkana.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnSSkana.Name = "btnSSkana"
        Me.btnSSkana.Size = New System.Drawing.Size(90, 22)
        Me.btnSSkana.TabIndex = 31
        Me.btnSSkana.Text = "カナ検索(K)"
        Me.btnSSkana.UseVisualStyleBackColor = True
        '
        'btnSkana
        '
        Me.btnSkana.Location = New System.Drawing.Point(894, 111)
        Me.btnSkana.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnSkana.Name = "btnSkana"
        Me.btnSkana.Size = New System.Drawing.Size(90, 22)
        Me.btnSkana.TabIndex = 28
        Me.btnSkana.Text = "カナ検索(K)"
        Me.btnSkana.UseVisualStyleBackColor = True
        '
        'btnTkana
        '
        Me.btnTkana.Location = New System.Drawing.Point(894, 88)
        Me.btnTkana.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnTkana.Name = "btnTkana"
        Me.btnTkana.Size = New System.Drawing.Size(90, 22)
        Me.btnTkana.TabIndex = 25
        Me.btnTkana.Text = "カナ検索(K)"
        Me.btnTkana.UseVisualStyleBackColor = True
        '
        'btnHkana
        '
        Me.btnHkana.Location = New System.Drawing.Point(894, 42)
        Me.btnHkana.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnHkana.Name = "btnHkana"
        Me.btnHkana.Size = New System.Drawing.Size(90, 22)
        Me.btnHkana.TabIndex = 20
        Me.btnHkana.Text = "カナ検索(K)"
        Me.btnHkana.UseVisualStyleBackColor = True
        '
        'edtOrdEnd
        '
        Me.edtOrdEnd.AutoConvert = False
        Me.edtOrdEnd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.edtOrdEnd.DisabledBackColor = System.Drawing.Color.White
        Me.edtOrdEnd.DisabledForeColor = System.Drawing.Color.Black
        Me.edtOrdEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.edtOrdEnd.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.edtOrdEnd.LengthAsByte = True
        Me.edtOrdEnd.Location = New System.Drawing.Point(273, 65)
        Me.edtOrdEnd.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.edtOrdEnd.MaxLength = 9
        Me.edtOrdEnd.Name = "edtOrdEnd"
        Me.edtOrdEnd.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.edtOrdEnd.ShowContextMenu = False
        Me.edtOrdEnd.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.edtOrdEnd.Size = New System.Drawing.Size(120, 20)
        Me.edtOrdEnd.TabIndex = 5
        Me.edtOrdEnd.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.edtOrdEnd.TextMargins = New GrapeCity.Win.Input.Margins(5, 1, 1, 1)
        Me.edtOrdEnd.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'edtOrdSta
        '
        Me.edtOrdSta.AutoConvert = False
        Me.edtOrdSta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.edtOrdSta.DisabledBackColor = System.Drawing.Color.White
        Me.edtOrdSta.DisabledForeColor = System.Drawing.Color.Black
        Me.edtOrdSta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.edtOrdSta.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.edtOrdSta.LengthAsByte = True
        Me.edtOrdSta.Location = New System.Drawing.Point(109, 65)
        Me.edtOrdSta.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.edtOrdSta.MaxLength = 9
        Me.edtOrdSta.Name = "edtOrdSta"
        Me.edtOrdSta.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.edtOrdSta.ShowContextMenu = False
        Me.edtOrdSta.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.edtOrdSta.Size = New System.Drawing.Size(120, 20)
        Me.edtOrdSta.TabIndex = 4
        Me.edtOrdSta.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.edtOrdSta.TextMargins = New GrapeCity.Win.Input.Margins(5, 1, 1, 1)
        Me.edtOrdSta.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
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
        Me.edtCount.Location = New System.Drawing.Point(884, 256)
        Me.edtCount.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.edtCount.MaxLength = 58
        Me.edtCount.Name = "edtCount"
        Me.edtCount.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.edtCount.ShowContextMenu = False
        Me.edtCount.SingleBorderColor = System.Drawing.Color.DarkGray
        Me.edtCount.Size = New System.Drawing.Size(100, 20)
        Me.edtCount.TabIndex = 41
        Me.edtCount.TabStop = False
        Me.edtCount.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.edtCount.TextMargins = New GrapeCity.Win.Input.Margins(5, 1, 1, 1)
        Me.edtCount.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'rbnTransOff
        '
        Me.rbnTransOff.Checked = True
        Me.rbnTransOff.Location = New System.Drawing.Point(605, 203)
        Me.rbnTransOff.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.rbnTransOff.Name = "rbnTransOff"
        Me.rbnTransOff.Size = New System.Drawing.Size(97, 20)
        Me.rbnTransOff.TabIndex = 38
        Me.rbnTransOff.TabStop = True
        Me.rbnTransOff.Text = "含めない"
        Me.rbnTransOff.UseVisualStyleBackColor = True
        '
        'rbnTransOn
        '
        Me.rbnTransOn.Location = New System.Drawing.Point(502, 203)
        Me.rbnTransOn.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.rbnTransOn.Name = "rbnTransOn"
        Me.rbnTransOn.Size = New System.Drawing.Size(97, 20)
        Me.rbnTransOn.TabIndex = 37
        Me.rbnTransOn.Text = "含める"
        Me.rbnTransOn.UseVisualStyleBackColor = True
        '
        'numMnoEnd
        '
        Me.numMnoEnd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.numMnoEnd.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.numMnoEnd.DisabledBackColor = System.Drawing.Color.White
        Me.numMnoEnd.DisabledForeColor = System.Drawing.Color.Black
        Me.numMnoEnd.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###########", "", "", "-", "", "", "")
        Me.numMnoEnd.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.numMnoEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numMnoEnd.Format = New GrapeCity.Win.Input.NumberFormat("###########", "", "", "-", "", "", "")
        Me.numMnoEnd.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.numMnoEnd.Location = New System.Drawing.Point(273, 42)
        Me.numMnoEnd.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.numMnoEnd.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.numMnoEnd.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numMnoEnd.Name = "numMnoEnd"
        Me.numMnoEnd.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.numMnoEnd.ShowContextMenu = False
        Me.numMnoEnd.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.numMnoEnd.Size = New System.Drawing.Size(120, 20)
        Me.numMnoEnd.TabIndex = 3
        Me.numMnoEnd.TabStop = False
        Me.numMnoEnd.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.numMnoEnd.TextMargins = New GrapeCity.Win.Input.Margins(1, 10, 1, 1)
        Me.numMnoEnd.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.numMnoEnd.Value = Nothing
        '
        'numMnoSta
        '
        Me.numMnoSta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.numMnoSta.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.numMnoSta.DisabledBackColor = System.Drawing.Color.White
        Me.numMnoSta.DisabledForeColor = System.Drawing.Color.Black
        Me.numMnoSta.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###########", "", "", "-", "", "", "")
        Me.numMnoSta.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.numMnoSta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numMnoSta.Format = New GrapeCity.Win.Input.NumberFormat("###########", "", "", "-", "", "", "")
        Me.numMnoSta.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.numMnoSta.Location = New System.Drawing.Point(109, 42)
        Me.numMnoSta.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.numMnoSta.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.numMnoSta.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numMnoSta.Name = "numMnoSta"
        Me.numMnoSta.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.numMnoSta.ShowContextMenu = False
        Me.numMnoSta.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.numMnoSta.Size = New System.Drawing.Size(120, 20)
        Me.numMnoSta.TabIndex = 2
        Me.numMnoSta.TabStop = False
        Me.numMnoSta.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.numMnoSta.TextMargins = New GrapeCity.Win.Input.Margins(1, 10, 1, 1)
        Me.numMnoSta.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.numMnoSta.Value = Nothing
        '
        'edtSname
        '
        Me.edtSname.AutoConvert = False
        Me.edtSname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.edtSname.DisabledBackColor = System.Drawing.Color.White
        Me.edtSname.DisabledForeColor = System.Drawing.Color.Black
        Me.edtSname.Enabled = False
        Me.edtSname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.edtSname.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.edtSname.LengthAsByte = True
        Me.edtSname.Location = New System.Drawing.Point(602, 111)
        Me.edtSname.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.edtSname.MaxLength = 58
        Me.edtSname.Name = "edtSname"
        Me.edtSname.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.edtSname.ShowContextMenu = False
        Me.edtSname.SingleBorderColor = System.Drawing.Color.DarkGray
        Me.edtSname.Size = New System.Drawing.Size(289, 20)
        Me.edtSname.TabIndex = 27
        Me.edtSname.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.edtSname.TextMargins = New GrapeCity.Win.Input.Margins(5, 1, 1, 1)
        Me.edtSname.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(396, 111)
        Me.Label26.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(100, 20)
        Me.Label26.TabIndex = 111
        Me.Label26.Text = "処分受託者"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbScode
        '
        Me.cmbScode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbScode.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.cmbScode.DescriptionAutoFit = False
        Me.cmbScode.DescriptionMember = "name"
        Me.cmbScode.DescriptionWidth = 182
        Me.cmbScode.DisabledBackColor = System.Drawing.Color.White
        Me.cmbScode.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbScode.DisplayMember = "name"
        Me.cmbScode.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.VisibleWhenHover, System.Windows.Forms.FlatStyle.System)
        Me.cmbScode.DropDownShadow = True
        Me.cmbScode.DropDownWidth = 303
        Me.cmbScode.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.Row
        Me.cmbScode.Location = New System.Drawing.Point(499, 111)
        Me.cmbScode.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbScode.MaxDropDownItems = 30
        Me.cmbScode.Name = "cmbScode"
        Me.cmbScode.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbScode.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.cmbScode.ShowContextMenu = False
        Me.cmbScode.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbScode.Size = New System.Drawing.Size(100, 20)
        Me.cmbScode.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.cmbScode.TabIndex = 26
        Me.cmbScode.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.cmbScode.TextMargins = New GrapeCity.Win.Input.Margins(3, 1, 1, 1)
        Me.cmbScode.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cmbScode.Value = ""
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(396, 203)
        Me.Label25.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 20)
        Me.Label25.TabIndex = 108
        Me.Label25.Text = "送信済み"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(708, 180)
        Me.Label24.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(80, 20)
        Me.Label24.TabIndex = 107
        Me.Label24.Text = "単位"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbUncode
        '
        Me.cmbUncode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbUncode.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.cmbUncode.DescriptionAutoFit = False
        Me.cmbUncode.DescriptionMember = "name"
        Me.cmbUncode.DescriptionWidth = 182
        Me.cmbUncode.DisabledBackColor = System.Drawing.Color.White
        Me.cmbUncode.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbUncode.DisplayMember = "name"
        Me.cmbUncode.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.VisibleWhenHover, System.Windows.Forms.FlatStyle.System)
        Me.cmbUncode.DropDownShadow = True
        Me.cmbUncode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUncode.DropDownWidth = 100
        Me.cmbUncode.Location = New System.Drawing.Point(791, 180)
        Me.cmbUncode.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbUncode.MaxDropDownItems = 30
        Me.cmbUncode.Name = "cmbUncode"
        Me.cmbUncode.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbUncode.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.cmbUncode.ShowContextMenu = False
        Me.cmbUncode.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbUncode.Size = New System.Drawing.Size(100, 20)
        Me.cmbUncode.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.cmbUncode.TabIndex = 36
        Me.cmbUncode.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.cmbUncode.TextMargins = New GrapeCity.Win.Input.Margins(3, 1, 1, 1)
        Me.cmbUncode.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cmbUncode.Value = ""
        '
        'cmbComp
        '
        Me.cmbComp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbComp.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.cmbComp.DescriptionAutoFit = False
        Me.cmbComp.DescriptionMember = "name"
        Me.cmbComp.DescriptionWidth = 182
        Me.cmbComp.DisabledBackColor = System.Drawing.Color.White
        Me.cmbComp.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbComp.DisplayMember = "name"
        Me.cmbComp.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.VisibleWhenHover, System.Windows.Forms.FlatStyle.System)
        Me.cmbComp.DropDownShadow = True
        Me.cmbComp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbComp.DropDownWidth = 100
        Me.cmbComp.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "等しい", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "以上", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "以下", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cmbComp.Location = New System.Drawing.Point(605, 180)
        Me.cmbComp.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbComp.MaxDropDownItems = 30
        Me.cmbComp.Name = "cmbComp"
        Me.cmbComp.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbComp.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.cmbComp.ShowContextMenu = False
        Me.cmbComp.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbComp.Size = New System.Drawing.Size(100, 20)
        Me.cmbComp.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.cmbComp.TabIndex = 35
        Me.cmbComp.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.cmbComp.TextMargins = New GrapeCity.Win.Input.Margins(3, 1, 1, 1)
        Me.cmbComp.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cmbComp.Value = ""
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(396, 180)
        Me.Label23.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 20)
        Me.Label23.TabIndex = 104
        Me.Label23.Text = "数量"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'numQuant
        '
        Me.numQuant.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.numQuant.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.numQuant.DisabledBackColor = System.Drawing.Color.White
        Me.numQuant.DisabledForeColor = System.Drawing.Color.Black
        Me.numQuant.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#######.###", "", "", "-", "", "", "")
        Me.numQuant.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.numQuant.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numQuant.Format = New GrapeCity.Win.Input.NumberFormat("#######.###", "", "", "-", "", "", "")
        Me.numQuant.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.numQuant.Location = New System.Drawing.Point(499, 180)
        Me.numQuant.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.numQuant.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 196608})
        Me.numQuant.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numQuant.Name = "numQuant"
        Me.numQuant.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.numQuant.ShowContextMenu = False
        Me.numQuant.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.numQuant.Size = New System.Drawing.Size(100, 20)
        Me.numQuant.TabIndex = 34
        Me.numQuant.TabStop = False
        Me.numQuant.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.numQuant.TextMargins = New GrapeCity.Win.Input.Margins(1, 10, 1, 1)
        Me.numQuant.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.numQuant.Value = Nothing
        '
        'cmbNcode
        '
        Me.cmbNcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbNcode.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.cmbNcode.DescriptionAutoFit = False
        Me.cmbNcode.DescriptionMember = "name"
        Me.cmbNcode.DescriptionWidth = 182
        Me.cmbNcode.DisabledBackColor = System.Drawing.Color.White
        Me.cmbNcode.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbNcode.DisplayMember = "name"
        Me.cmbNcode.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.VisibleWhenHover, System.Windows.Forms.FlatStyle.System)
        Me.cmbNcode.DropDownShadow = True
        Me.cmbNcode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNcode.DropDownWidth = 250
        Me.cmbNcode.Location = New System.Drawing.Point(641, 157)
        Me.cmbNcode.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbNcode.MaxDropDownItems = 30
        Me.cmbNcode.Name = "cmbNcode"
        Me.cmbNcode.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbNcode.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.cmbNcode.ShowContextMenu = False
        Me.cmbNcode.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbNcode.Size = New System.Drawing.Size(250, 20)
        Me.cmbNcode.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.cmbNcode.TabIndex = 33
        Me.cmbNcode.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.cmbNcode.TextMargins = New GrapeCity.Win.Input.Margins(3, 1, 1, 1)
        Me.cmbNcode.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cmbNcode.Value = ""
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(396, 157)
        Me.Label22.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 20)
        Me.Label22.TabIndex = 101
        Me.Label22.Text = "廃棄物種類/名称"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbKcode
        '
        Me.cmbKcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbKcode.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.cmbKcode.DescriptionAutoFit = False
        Me.cmbKcode.DescriptionMember = "name"
        Me.cmbKcode.DescriptionWidth = 182
        Me.cmbKcode.DisabledBackColor = System.Drawing.Color.White
        Me.cmbKcode.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbKcode.DisplayMember = "name"
        Me.cmbKcode.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.VisibleWhenHover, System.Windows.Forms.FlatStyle.System)
        Me.cmbKcode.DropDownShadow = True
        Me.cmbKcode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKcode.DropDownWidth = 139
        Me.cmbKcode.Location = New System.Drawing.Point(499, 157)
        Me.cmbKcode.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbKcode.MaxDropDownItems = 30
        Me.cmbKcode.Name = "cmbKcode"
        Me.cmbKcode.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbKcode.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.cmbKcode.ShowContextMenu = False
        Me.cmbKcode.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbKcode.Size = New System.Drawing.Size(139, 20)
        Me.cmbKcode.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.cmbKcode.TabIndex = 32
        Me.cmbKcode.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.cmbKcode.TextMargins = New GrapeCity.Win.Input.Margins(3, 1, 1, 1)
        Me.cmbKcode.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cmbKcode.Value = ""
        '
        'edtSSname
        '
        Me.edtSSname.AutoConvert = False
        Me.edtSSname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.edtSSname.DisabledBackColor = System.Drawing.Color.White
        Me.edtSSname.DisabledForeColor = System.Drawing.Color.Black
        Me.edtSSname.Enabled = False
        Me.edtSSname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.edtSSname.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.edtSSname.LengthAsByte = True
        Me.edtSSname.Location = New System.Drawing.Point(602, 134)
        Me.edtSSname.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.edtSSname.MaxLength = 58
        Me.edtSSname.Name = "edtSSname"
        Me.edtSSname.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.edtSSname.ShowContextMenu = False
        Me.edtSSname.SingleBorderColor = System.Drawing.Color.DarkGray
        Me.edtSSname.Size = New System.Drawing.Size(289, 20)
        Me.edtSSname.TabIndex = 30
        Me.edtSSname.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.edtSSname.TextMargins = New GrapeCity.Win.Input.Margins(5, 1, 1, 1)
        Me.edtSSname.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(396, 134)
        Me.Label21.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 20)
        Me.Label21.TabIndex = 98
        Me.Label21.Text = "最終処分者"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbSScode
        '
        Me.cmbSScode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbSScode.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.cmbSScode.DescriptionAutoFit = False
        Me.cmbSScode.DescriptionMember = "name"
        Me.cmbSScode.DescriptionWidth = 182
        Me.cmbSScode.DisabledBackColor = System.Drawing.Color.White
        Me.cmbSScode.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbSScode.DisplayMember = "name"
        Me.cmbSScode.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.VisibleWhenHover, System.Windows.Forms.FlatStyle.System)
        Me.cmbSScode.DropDownShadow = True
        Me.cmbSScode.DropDownWidth = 303
        Me.cmbSScode.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.Row
        Me.cmbSScode.Location = New System.Drawing.Point(499, 134)
        Me.cmbSScode.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbSScode.MaxDropDownItems = 30
        Me.cmbSScode.Name = "cmbSScode"
        Me.cmbSScode.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbSScode.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.cmbSScode.ShowContextMenu = False
        Me.cmbSScode.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbSScode.Size = New System.Drawing.Size(100, 20)
        Me.cmbSScode.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.cmbSScode.TabIndex = 29
        Me.cmbSScode.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.cmbSScode.TextMargins = New GrapeCity.Win.Input.Margins(3, 1, 1, 1)
        Me.cmbSScode.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cmbSScode.Value = ""
        '
        'edtTname
        '
        Me.edtTname.AutoConvert = False
        Me.edtTname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.edtTname.DisabledBackColor = System.Drawing.Color.White
        Me.edtTname.DisabledForeColor = System.Drawing.Color.Black
        Me.edtTname.Enabled = False
        Me.edtTname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.edtTname.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.edtTname.LengthAsByte = True
        Me.edtTname.Location = New System.Drawing.Point(602, 88)
        Me.edtTname.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.edtTname.MaxLength = 58
        Me.edtTname.Name = "edtTname"
        Me.edtTname.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.edtTname.ShowContextMenu = False
        Me.edtTname.SingleBorderColor = System.Drawing.Color.DarkGray
        Me.edtTname.Size = New System.Drawing.Size(289, 20)
        Me.edtTname.TabIndex = 24
        Me.edtTname.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.edtTname.TextMargins = New GrapeCity.Win.Input.Margins(5, 1, 1, 1)
        Me.edtTname.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(396, 88)
        Me.Label20.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 20)
        Me.Label20.TabIndex = 95
        Me.Label20.Text = "運搬受託者"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbTcode
        '
        Me.cmbTcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbTcode.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.cmbTcode.DescriptionAutoFit = False
        Me.cmbTcode.DescriptionMember = "name"
        Me.cmbTcode.DescriptionWidth = 182
        Me.cmbTcode.DisabledBackColor = System.Drawing.Color.White
        Me.cmbTcode.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbTcode.DisplayMember = "name"
        Me.cmbTcode.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.VisibleWhenHover, System.Windows.Forms.FlatStyle.System)
        Me.cmbTcode.DropDownShadow = True
        Me.cmbTcode.DropDownWidth = 303
        Me.cmbTcode.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.Row
        Me.cmbTcode.Location = New System.Drawing.Point(499, 88)
        Me.cmbTcode.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbTcode.MaxDropDownItems = 30
        Me.cmbTcode.Name = "cmbTcode"
        Me.cmbTcode.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbTcode.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.cmbTcode.ShowContextMenu = False
        Me.cmbTcode.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbTcode.Size = New System.Drawing.Size(100, 20)
        Me.cmbTcode.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.cmbTcode.TabIndex = 23
        Me.cmbTcode.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.cmbTcode.TextMargins = New GrapeCity.Win.Input.Margins(3, 1, 1, 1)
        Me.cmbTcode.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cmbTcode.Value = ""
        '
        'edtJname
        '
        Me.edtJname.AutoConvert = False
        Me.edtJname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.edtJname.DisabledBackColor = System.Drawing.Color.White
        Me.edtJname.DisabledForeColor = System.Drawing.Color.Black
        Me.edtJname.Enabled = False
        Me.edtJname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.edtJname.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.edtJname.LengthAsByte = True
        Me.edtJname.Location = New System.Drawing.Point(602, 65)
        Me.edtJname.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.edtJname.MaxLength = 58
        Me.edtJname.Name = "edtJname"
        Me.edtJname.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.edtJname.ShowContextMenu = False
        Me.edtJname.SingleBorderColor = System.Drawing.Color.DarkGray
        Me.edtJname.Size = New System.Drawing.Size(289, 20)
        Me.edtJname.TabIndex = 22
        Me.edtJname.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.edtJname.TextMargins = New GrapeCity.Win.Input.Margins(5, 1, 1, 1)
        Me.edtJname.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(396, 65)
        Me.Label19.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 20)
        Me.Label19.TabIndex = 92
        Me.Label19.Text = "排出事業場"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbJcode
        '
        Me.cmbJcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbJcode.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.cmbJcode.DescriptionAutoFit = False
        Me.cmbJcode.DescriptionMember = "name"
        Me.cmbJcode.DescriptionWidth = 182
        Me.cmbJcode.DisabledBackColor = System.Drawing.Color.White
        Me.cmbJcode.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbJcode.DisplayMember = "name"
        Me.cmbJcode.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.VisibleWhenHover, System.Windows.Forms.FlatStyle.System)
        Me.cmbJcode.DropDownShadow = True
        Me.cmbJcode.DropDownWidth = 303
        Me.cmbJcode.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.Row
        Me.cmbJcode.Location = New System.Drawing.Point(499, 65)
        Me.cmbJcode.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbJcode.MaxDropDownItems = 30
        Me.cmbJcode.Name = "cmbJcode"
        Me.cmbJcode.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbJcode.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.cmbJcode.ShowContextMenu = False
        Me.cmbJcode.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbJcode.Size = New System.Drawing.Size(100, 20)
        Me.cmbJcode.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.cmbJcode.TabIndex = 21
        Me.cmbJcode.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.cmbJcode.TextMargins = New GrapeCity.Win.Input.Margins(3, 1, 1, 1)
        Me.cmbJcode.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cmbJcode.Value = ""
        '
        'edtHname
        '
        Me.edtHname.AutoConvert = False
        Me.edtHname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.edtHname.DisabledBackColor = System.Drawing.Color.White
        Me.edtHname.DisabledForeColor = System.Drawing.Color.Black
        Me.edtHname.Enabled = False
        Me.edtHname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.edtHname.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.edtHname.LengthAsByte = True
        Me.edtHname.Location = New System.Drawing.Point(602, 42)
        Me.edtHname.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.edtHname.MaxLength = 58
        Me.edtHname.Name = "edtHname"
        Me.edtHname.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.edtHname.ShowContextMenu = False
        Me.edtHname.SingleBorderColor = System.Drawing.Color.DarkGray
        Me.edtHname.Size = New System.Drawing.Size(289, 20)
        Me.edtHname.TabIndex = 19
        Me.edtHname.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.edtHname.TextMargins = New GrapeCity.Win.Input.Margins(5, 1, 1, 1)
        Me.edtHname.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(396, 42)
        Me.Label18.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 20)
        Me.Label18.TabIndex = 89
        Me.Label18.Text = "排出事業者"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbHcode
        '
        Me.cmbHcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbHcode.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.cmbHcode.DescriptionAutoFit = False
        Me.cmbHcode.DescriptionMember = "name"
        Me.cmbHcode.DescriptionWidth = 182
        Me.cmbHcode.DisabledBackColor = System.Drawing.Color.White
        Me.cmbHcode.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbHcode.DisplayMember = "name"
        Me.cmbHcode.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.VisibleWhenHover, System.Windows.Forms.FlatStyle.System)
        Me.cmbHcode.DropDownShadow = True
        Me.cmbHcode.DropDownWidth = 303
        Me.cmbHcode.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.Row
        Me.cmbHcode.Location = New System.Drawing.Point(499, 42)
        Me.cmbHcode.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbHcode.MaxDropDownItems = 30
        Me.cmbHcode.Name = "cmbHcode"
        Me.cmbHcode.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbHcode.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.cmbHcode.ShowContextMenu = False
        Me.cmbHcode.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbHcode.Size = New System.Drawing.Size(100, 20)
        Me.cmbHcode.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.cmbHcode.TabIndex = 18
        Me.cmbHcode.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.cmbHcode.TextMargins = New GrapeCity.Win.Input.Margins(3, 1, 1, 1)
        Me.cmbHcode.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cmbHcode.Value = ""
        '
        'cmbShcode
        '
        Me.cmbShcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbShcode.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.cmbShcode.DescriptionAutoFit = False
        Me.cmbShcode.DescriptionMember = "name"
        Me.cmbShcode.DescriptionWidth = 182
        Me.cmbShcode.DisabledBackColor = System.Drawing.Color.White
        Me.cmbShcode.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbShcode.DisplayMember = "name"
        Me.cmbShcode.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.VisibleWhenHover, System.Windows.Forms.FlatStyle.System)
        Me.cmbShcode.DropDownShadow = True
        Me.cmbShcode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbShcode.DropDownWidth = 250
        Me.cmbShcode.Location = New System.Drawing.Point(641, 19)
        Me.cmbShcode.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbShcode.MaxDropDownItems = 30
        Me.cmbShcode.Name = "cmbShcode"
        Me.cmbShcode.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbShcode.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.cmbShcode.ShowContextMenu = False
        Me.cmbShcode.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbShcode.Size = New System.Drawing.Size(250, 20)
        Me.cmbShcode.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.cmbShcode.TabIndex = 17
        Me.cmbShcode.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.cmbShcode.TextMargins = New GrapeCity.Win.Input.Margins(3, 1, 1, 1)
        Me.cmbShcode.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cmbShcode.Value = ""
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(396, 19)
        Me.Label17.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 20)
        Me.Label17.TabIndex = 85
        Me.Label17.Text = "処理区分／方法"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbCocode
        '
        Me.cmbCocode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbCocode.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.cmbCocode.DescriptionAutoFit = False
        Me.cmbCocode.DescriptionMember = "name"
        Me.cmbCocode.DescriptionWidth = 182
        Me.cmbCocode.DisabledBackColor = System.Drawing.Color.White
        Me.cmbCocode.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbCocode.DisplayMember = "name"
        Me.cmbCocode.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.VisibleWhenHover, System.Windows.Forms.FlatStyle.System)
        Me.cmbCocode.DropDownShadow = True
        Me.cmbCocode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCocode.DropDownWidth = 139
        Me.cmbCocode.Location = New System.Drawing.Point(499, 19)
        Me.cmbCocode.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbCocode.MaxDropDownItems = 30
        Me.cmbCocode.Name = "cmbCocode"
        Me.cmbCocode.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbCocode.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.cmbCocode.ShowContextMenu = False
        Me.cmbCocode.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbCocode.Size = New System.Drawing.Size(139, 20)
        Me.cmbCocode.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.cmbCocode.TabIndex = 16
        Me.cmbCocode.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.cmbCocode.TextMargins = New GrapeCity.Win.Input.Margins(3, 1, 1, 1)
        Me.cmbCocode.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cmbCocode.Value = ""
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(6, 180)
        Me.Label16.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 20)
        Me.Label16.TabIndex = 83
        Me.Label16.Text = "登録番号"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(232, 180)
        Me.Label15.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(38, 20)
        Me.Label15.TabIndex = 82
        Me.Label15.Text = "～"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'numKeyEnd
        '
        Me.numKeyEnd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.numKeyEnd.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.numKeyEnd.DisabledBackColor = System.Drawing.Color.White
        Me.numKeyEnd.DisabledForeColor = System.Drawing.Color.Black
        Me.numKeyEnd.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#######", "", "", "-", "", "", "")
        Me.numKeyEnd.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.numKeyEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numKeyEnd.Format = New GrapeCity.Win.Input.NumberFormat("#######", "", "", "-", "", "", "")
        Me.numKeyEnd.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.numKeyEnd.Location = New System.Drawing.Point(273, 180)
        Me.numKeyEnd.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.numKeyEnd.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numKeyEnd.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numKeyEnd.Name = "numKeyEnd"
        Me.numKeyEnd.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.numKeyEnd.ShowContextMenu = False
        Me.numKeyEnd.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.numKeyEnd.Size = New System.Drawing.Size(120, 20)
        Me.numKeyEnd.TabIndex = 15
        Me.numKeyEnd.TabStop = False
        Me.numKeyEnd.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.numKeyEnd.TextMargins = New GrapeCity.Win.Input.Margins(1, 10, 1, 1)
        Me.numKeyEnd.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.numKeyEnd.Value = Nothing
        '
        'numKeySta
        '
        Me.numKeySta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.numKeySta.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.numKeySta.DisabledBackColor = System.Drawing.Color.White
        Me.numKeySta.DisabledForeColor = System.Drawing.Color.Black
        Me.numKeySta.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#######", "", "", "-", "", "", "")
        Me.numKeySta.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, True, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.numKeySta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numKeySta.Format = New GrapeCity.Win.Input.NumberFormat("#######", "", "", "-", "", "", "")
        Me.numKeySta.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.numKeySta.Location = New System.Drawing.Point(109, 180)
        Me.numKeySta.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.numKeySta.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numKeySta.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numKeySta.Name = "numKeySta"
        Me.numKeySta.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.numKeySta.ShowContextMenu = False
        Me.numKeySta.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.numKeySta.Size = New System.Drawing.Size(120, 20)
        Me.numKeySta.TabIndex = 14
        Me.numKeySta.TabStop = False
        Me.numKeySta.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.numKeySta.TextMargins = New GrapeCity.Win.Input.Margins(1, 10, 1, 1)
        Me.numKeySta.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.numKeySta.Value = Nothing
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(232, 157)
        Me.Label13.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(38, 20)
        Me.Label13.TabIndex = 79
        Me.Label13.Text = "～"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dteUdateEnd
        '
        Me.dteUdateEnd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteUdateEnd.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.dteUdateEnd.CursorPosition = GrapeCity.Win.Input.DateCursorPosition.None
        Me.dteUdateEnd.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.dteUdateEnd.DisabledForeColor = System.Drawing.Color.Black
        Me.dteUdateEnd.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteUdateEnd.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.VisibleWhenHover, System.Windows.Forms.FlatStyle.System)
        Me.dteUdateEnd.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteUdateEnd.DropDownCalendar.HeaderFormat = "ggg ee年 MM月"
        Me.dteUdateEnd.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteUdateEnd.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteUdateEnd.DropDownCalendar.UseHeaderFormat = True
        Me.dteUdateEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dteUdateEnd.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteUdateEnd.Location = New System.Drawing.Point(273, 157)
        Me.dteUdateEnd.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dteUdateEnd.MaxDate = New GrapeCity.Win.Input.DateTimeEx(New Date(9999, 1, 1, 0, 0, 0, 0))
        Me.dteUdateEnd.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1900, 1, 1, 0, 0, 0, 0))
        Me.dteUdateEnd.Name = "dteUdateEnd"
        Me.dteUdateEnd.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.dteUdateEnd.ShowContextMenu = False
        Me.dteUdateEnd.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteUdateEnd.Size = New System.Drawing.Size(120, 20)
        Me.dteUdateEnd.TabIndex = 13
        Me.dteUdateEnd.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.dteUdateEnd.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.dteUdateEnd.Value = Nothing
        '
        'dteUdateSta
        '
        Me.dteUdateSta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteUdateSta.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.dteUdateSta.CursorPosition = GrapeCity.Win.Input.DateCursorPosition.None
        Me.dteUdateSta.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.dteUdateSta.DisabledForeColor = System.Drawing.Color.Black
        Me.dteUdateSta.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteUdateSta.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.VisibleWhenHover, System.Windows.Forms.FlatStyle.System)
        Me.dteUdateSta.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteUdateSta.DropDownCalendar.HeaderFormat = "ggg ee年 MM月"
        Me.dteUdateSta.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteUdateSta.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteUdateSta.DropDownCalendar.UseHeaderFormat = True
        Me.dteUdateSta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dteUdateSta.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteUdateSta.Location = New System.Drawing.Point(109, 157)
        Me.dteUdateSta.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dteUdateSta.MaxDate = New GrapeCity.Win.Input.DateTimeEx(New Date(9999, 1, 1, 0, 0, 0, 0))
        Me.dteUdateSta.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1900, 1, 1, 0, 0, 0, 0))
        Me.dteUdateSta.Name = "dteUdateSta"
        Me.dteUdateSta.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.dteUdateSta.ShowContextMenu = False
        Me.dteUdateSta.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteUdateSta.Size = New System.Drawing.Size(120, 20)
        Me.dteUdateSta.TabIndex = 12
        Me.dteUdateSta.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.dteUdateSta.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.dteUdateSta.Value = Nothing
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(6, 157)
        Me.Label14.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 20)
        Me.Label14.TabIndex = 76
        Me.Label14.Text = "更新日"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(232, 134)
        Me.Label11.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(38, 20)
        Me.Label11.TabIndex = 75
        Me.Label11.Text = "～"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dteSSdateEnd
        '
        Me.dteSSdateEnd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteSSdateEnd.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.dteSSdateEnd.CursorPosition = GrapeCity.Win.Input.DateCursorPosition.None
        Me.dteSSdateEnd.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.dteSSdateEnd.DisabledForeColor = System.Drawing.Color.Black
        Me.dteSSdateEnd.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteSSdateEnd.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.VisibleWhenHover, System.Windows.Forms.FlatStyle.System)
        Me.dteSSdateEnd.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteSSdateEnd.DropDownCalendar.HeaderFormat = "ggg ee年 MM月"
        Me.dteSSdateEnd.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteSSdateEnd.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteSSdateEnd.DropDownCalendar.UseHeaderFormat = True
        Me.dteSSdateEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dteSSdateEnd.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteSSdateEnd.Location = New System.Drawing.Point(273, 134)
        Me.dteSSdateEnd.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dteSSdateEnd.MaxDate = New GrapeCity.Win.Input.DateTimeEx(New Date(9999, 1, 1, 0, 0, 0, 0))
        Me.dteSSdateEnd.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1900, 1, 1, 0, 0, 0, 0))
        Me.dteSSdateEnd.Name = "dteSSdateEnd"
        Me.dteSSdateEnd.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.dteSSdateEnd.ShowContextMenu = False
        Me.dteSSdateEnd.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteSSdateEnd.Size = New System.Drawing.Size(120, 20)
        Me.dteSSdateEnd.TabIndex = 11
        Me.dteSSdateEnd.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.dteSSdateEnd.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.dteSSdateEnd.Value = Nothing
        '
        'dteSSdateSta
        '
        Me.dteSSdateSta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteSSdateSta.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.dteSSdateSta.CursorPosition = GrapeCity.Win.Input.DateCursorPosition.None
        Me.dteSSdateSta.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.dteSSdateSta.DisabledForeColor = System.Drawing.Color.Black
        Me.dteSSdateSta.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteSSdateSta.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.VisibleWhenHover, System.Windows.Forms.FlatStyle.System)
        Me.dteSSdateSta.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteSSdateSta.DropDownCalendar.HeaderFormat = "ggg ee年 MM月"
        Me.dteSSdateSta.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteSSdateSta.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteSSdateSta.DropDownCalendar.UseHeaderFormat = True
        Me.dteSSdateSta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dteSSdateSta.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteSSdateSta.Location = New System.Drawing.Point(109, 134)
        Me.dteSSdateSta.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dteSSdateSta.MaxDate = New GrapeCity.Win.Input.DateTimeEx(New Date(9999, 1, 1, 0, 0, 0, 0))
        Me.dteSSdateSta.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1900, 1, 1, 0, 0, 0, 0))
        Me.dteSSdateSta.Name = "dteSSdateSta"
        Me.dteSSdateSta.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.dteSSdateSta.ShowContextMenu = False
        Me.dteSSdateSta.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteSSdateSta.Size = New System.Drawing.Size(120, 20)
        Me.dteSSdateSta.TabIndex = 10
        Me.dteSSdateSta.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.dteSSdateSta.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.dteSSdateSta.Value = Nothing
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(6, 134)
        Me.Label12.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 20)
        Me.Label12.TabIndex = 72
        Me.Label12.Text = "最終終了日"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(232, 111)
        Me.Label9.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 20)
        Me.Label9.TabIndex = 71
        Me.Label9.Text = "～"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dteSdateEnd
        '
        Me.dteSdateEnd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteSdateEnd.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.dteSdateEnd.CursorPosition = GrapeCity.Win.Input.DateCursorPosition.None
        Me.dteSdateEnd.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.dteSdateEnd.DisabledForeColor = System.Drawing.Color.Black
        Me.dteSdateEnd.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteSdateEnd.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.VisibleWhenHover, System.Windows.Forms.FlatStyle.System)
        Me.dteSdateEnd.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteSdateEnd.DropDownCalendar.HeaderFormat = "ggg ee年 MM月"
        Me.dteSdateEnd.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteSdateEnd.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteSdateEnd.DropDownCalendar.UseHeaderFormat = True
        Me.dteSdateEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dteSdateEnd.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteSdateEnd.Location = New System.Drawing.Point(273, 111)
        Me.dteSdateEnd.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dteSdateEnd.MaxDate = New GrapeCity.Win.Input.DateTimeEx(New Date(9999, 1, 1, 0, 0, 0, 0))
        Me.dteSdateEnd.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1900, 1, 1, 0, 0, 0, 0))
        Me.dteSdateEnd.Name = "dteSdateEnd"
        Me.dteSdateEnd.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.dteSdateEnd.ShowContextMenu = False
        Me.dteSdateEnd.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteSdateEnd.Size = New System.Drawing.Size(120, 20)
        Me.dteSdateEnd.TabIndex = 9
        Me.dteSdateEnd.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.dteSdateEnd.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.dteSdateEnd.Value = Nothing
        '
        'dteSdateSta
        '
        Me.dteSdateSta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteSdateSta.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.dteSdateSta.CursorPosition = GrapeCity.Win.Input.DateCursorPosition.None
        Me.dteSdateSta.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.dteSdateSta.DisabledForeColor = System.Drawing.Color.Black
        Me.dteSdateSta.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteSdateSta.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.VisibleWhenHover, System.Windows.Forms.FlatStyle.System)
        Me.dteSdateSta.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteSdateSta.DropDownCalendar.HeaderFormat = "ggg ee年 MM月"
        Me.dteSdateSta.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteSdateSta.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteSdateSta.DropDownCalendar.UseHeaderFormat = True
        Me.dteSdateSta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dteSdateSta.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteSdateSta.Location = New System.Drawing.Point(109, 111)
        Me.dteSdateSta.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dteSdateSta.MaxDate = New GrapeCity.Win.Input.DateTimeEx(New Date(9999, 1, 1, 0, 0, 0, 0))
        Me.dteSdateSta.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1900, 1, 1, 0, 0, 0, 0))
        Me.dteSdateSta.Name = "dteSdateSta"
        Me.dteSdateSta.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.dteSdateSta.ShowContextMenu = False
        Me.dteSdateSta.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteSdateSta.Size = New System.Drawing.Size(120, 20)
        Me.dteSdateSta.TabIndex = 8
        Me.dteSdateSta.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.dteSdateSta.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.dteSdateSta.Value = Nothing
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(6, 111)
        Me.Label10.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 20)
        Me.Label10.TabIndex = 68
        Me.Label10.Text = "処分終了日"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(232, 88)
        Me.Label6.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 20)
        Me.Label6.TabIndex = 67
        Me.Label6.Text = "～"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dteTdateEnd
        '
        Me.dteTdateEnd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteTdateEnd.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.dteTdateEnd.CursorPosition = GrapeCity.Win.Input.DateCursorPosition.None
        Me.dteTdateEnd.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.dteTdateEnd.DisabledForeColor = System.Drawing.Color.Black
        Me.dteTdateEnd.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteTdateEnd.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.VisibleWhenHover, System.Windows.Forms.FlatStyle.System)
        Me.dteTdateEnd.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteTdateEnd.DropDownCalendar.HeaderFormat = "ggg ee年 MM月"
        Me.dteTdateEnd.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteTdateEnd.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteTdateEnd.DropDownCalendar.UseHeaderFormat = True
        Me.dteTdateEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dteTdateEnd.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteTdateEnd.Location = New System.Drawing.Point(273, 88)
        Me.dteTdateEnd.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dteTdateEnd.MaxDate = New GrapeCity.Win.Input.DateTimeEx(New Date(9999, 1, 1, 0, 0, 0, 0))
        Me.dteTdateEnd.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1900, 1, 1, 0, 0, 0, 0))
        Me.dteTdateEnd.Name = "dteTdateEnd"
        Me.dteTdateEnd.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.dteTdateEnd.ShowContextMenu = False
        Me.dteTdateEnd.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteTdateEnd.Size = New System.Drawing.Size(120, 20)
        Me.dteTdateEnd.TabIndex = 7
        Me.dteTdateEnd.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.dteTdateEnd.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.dteTdateEnd.Value = Nothing
        '
        'dteTdateSta
        '
        Me.dteTdateSta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteTdateSta.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.dteTdateSta.CursorPosition = GrapeCity.Win.Input.DateCursorPosition.None
        Me.dteTdateSta.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.dteTdateSta.DisabledForeColor = System.Drawing.Color.Black
        Me.dteTdateSta.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteTdateSta.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.VisibleWhenHover, System.Windows.Forms.FlatStyle.System)
        Me.dteTdateSta.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteTdateSta.DropDownCalendar.HeaderFormat = "ggg ee年 MM月"
        Me.dteTdateSta.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteTdateSta.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteTdateSta.DropDownCalendar.UseHeaderFormat = True
        Me.dteTdateSta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dteTdateSta.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteTdateSta.Location = New System.Drawing.Point(109, 88)
        Me.dteTdateSta.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dteTdateSta.MaxDate = New GrapeCity.Win.Input.DateTimeEx(New Date(9999, 1, 1, 0, 0, 0, 0))
        Me.dteTdateSta.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1900, 1, 1, 0, 0, 0, 0))
        Me.dteTdateSta.Name = "dteTdateSta"
        Me.dteTdateSta.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.dteTdateSta.ShowContextMenu = False
        Me.dteTdateSta.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteTdateSta.Size = New System.Drawing.Size(120, 20)
        Me.dteTdateSta.TabIndex = 6
        Me.dteTdateSta.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.dteTdateSta.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.dteTdateSta.Value = Nothing
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(6, 88)
        Me.Label8.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 20)
        Me.Label8.TabIndex = 64
        Me.Label8.Text = "運搬終了日"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(232, 65)
        Me.Label5.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 20)
        Me.Label5.TabIndex = 61
        Me.Label5.Text = "～"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(232, 42)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 20)
        Me.Label4.TabIndex = 60
        Me.Label4.Text = "～"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(6, 65)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.TabIndex = 59
        Me.Label3.Text = "整理番号"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(6, 42)
        Me.Label7.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 20)
        Me.Label7.TabIndex = 57
        Me.Label7.Text = "交付番号"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(232, 19)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 20)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "～"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dteMdateEnd
        '
        Me.dteMdateEnd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteMdateEnd.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.dteMdateEnd.CursorPosition = GrapeCity.Win.Input.DateCursorPosition.None
        Me.dteMdateEnd.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.dteMdateEnd.DisabledForeColor = System.Drawing.Color.Black
        Me.dteMdateEnd.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteMdateEnd.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.VisibleWhenHover, System.Windows.Forms.FlatStyle.System)
        Me.dteMdateEnd.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteMdateEnd.DropDownCalendar.HeaderFormat = "ggg ee年 MM月"
        Me.dteMdateEnd.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteMdateEnd.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteMdateEnd.DropDownCalendar.UseHeaderFormat = True
        Me.dteMdateEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dteMdateEnd.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteMdateEnd.Location = New System.Drawing.Point(273, 19)
        Me.dteMdateEnd.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dteMdateEnd.MaxDate = New GrapeCity.Win.Input.DateTimeEx(New Date(9999, 1, 1, 0, 0, 0, 0))
        Me.dteMdateEnd.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1900, 1, 1, 0, 0, 0, 0))
        Me.dteMdateEnd.Name = "dteMdateEnd"
        Me.dteMdateEnd.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.dteMdateEnd.ShowContextMenu = False
        Me.dteMdateEnd.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteMdateEnd.Size = New System.Drawing.Size(120, 20)
        Me.dteMdateEnd.TabIndex = 1
        Me.dteMdateEnd.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.dteMdateEnd.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.dteMdateEnd.Value = Nothing
        '
        'dteMdateSta
        '
        Me.dteMdateSta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteMdateSta.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.dteMdateSta.CursorPosition = GrapeCity.Win.Input.DateCursorPosition.None
        Me.dteMdateSta.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.dteMdateSta.DisabledForeColor = System.Drawing.Color.Black
        Me.dteMdateSta.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteMdateSta.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.VisibleWhenHover, System.Windows.Forms.FlatStyle.System)
        Me.dteMdateSta.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteMdateSta.DropDownCalendar.HeaderFormat = "ggg ee年 MM月"
        Me.dteMdateSta.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteMdateSta.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteMdateSta.DropDownCalendar.UseHeaderFormat = True
        Me.dteMdateSta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dteMdateSta.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteMdateSta.Location = New System.Drawing.Point(109, 19)
        Me.dteMdateSta.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dteMdateSta.MaxDate = New GrapeCity.Win.Input.DateTimeEx(New Date(9999, 1, 1, 0, 0, 0, 0))
        Me.dteMdateSta.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1900, 1, 1, 0, 0, 0, 0))
        Me.dteMdateSta.Name = "dteMdateSta"
        Me.dteMdateSta.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.dteMdateSta.ShowContextMenu = False
        Me.dteMdateSta.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteMdateSta.Size = New System.Drawing.Size(120, 20)
        Me.dteMdateSta.TabIndex = 0
        Me.dteMdateSta.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.dteMdateSta.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.dteMdateSta.Value = Nothing
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(6, 19)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "交付日"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(492, 246)
        Me.btnClear.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(90, 30)
        Me.btnClear.TabIndex = 40
        Me.btnClear.Text = "クリアー"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(399, 246)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 30)
        Me.btnCancel.TabIndex = 39
        Me.btnCancel.Text = "検索"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnAgre
        '
        Me.btnAgre.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnAgre.Location = New System.Drawing.Point(813, 622)
        Me.btnAgre.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnAgre.Name = "btnAgre"
        Me.btnAgre.Size = New System.Drawing.Size(90, 30)
        Me.btnAgre.TabIndex = 2
        Me.btnAgre.Text = "決定"
        Me.btnAgre.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.btnClose.Location = New System.Drawing.Point(906, 622)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 30)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'dgvMani
        '
        Me.dgvMani.AllowUserToAddRows = False
        Me.dgvMani.AllowUserToDeleteRows = False
        Me.dgvMani.AllowUserToResizeRows = False
        Me.dgvMani.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dgvMani.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvMani.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvMani.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvMani.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvMani.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.key_num, Me.m_date, Me.m_no, Me.ord_no, Me.kind_code, Me.name_code, Me.name_name, Me.quant, Me.un_code, Me.un_name, Me.h_code, Me.h_name, Me.j_code, Me.j_name, Me.t_code, Me.t_name, Me.s_code, Me.s_name, Me.co_code, Me.co_name, Me.sh_code, Me.sh_name, Me.t_date, Me.s_date, Me.ss_date, Me.u_date, Me.u_tanto, Me.u_name})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvMani.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvMani.EnableHeadersVisualStyles = False
        Me.dgvMani.Location = New System.Drawing.Point(12, 295)
        Me.dgvMani.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dgvMani.Name = "dgvMani"
        Me.dgvMani.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvMani.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvMani.RowTemplate.Height = 23
        Me.dgvMani.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvMani.Size = New System.Drawing.Size(987, 324)
        Me.dgvMani.TabIndex = 1
        '
        'key_num
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.key_num.DefaultCellStyle = DataGridViewCellStyle4
        Me.key_num.HeaderText = "登録番号"
        Me.key_num.Name = "key_num"
        Me.key_num.ReadOnly = True
        Me.key_num.Width = 79
        '
        'm_date
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Format = "yyyy/MM/dd"
        Me.m_date.DefaultCellStyle = DataGridViewCellStyle5
        Me.m_date.HeaderText = "交付日"
        Me.m_date.Name = "m_date"
        Me.m_date.ReadOnly = True
        Me.m_date.Width = 67
        '
        'm_no
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.m_no.DefaultCellStyle = DataGridViewCellStyle6
        Me.m_no.HeaderText = "交付番号"
        Me.m_no.Name = "m_no"
        Me.m_no.ReadOnly = True
        Me.m_no.Width = 79
        '
        'ord_no
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ord_no.DefaultCellStyle = DataGridViewCellStyle7
        Me.ord_no.HeaderText = "整理番号"
        Me.ord_no.Name = "ord_no"
        Me.ord_no.ReadOnly = True
        Me.ord_no.Width = 79
        '
        'kind_code
        '
        Me.kind_code.HeaderText = "kind_code"
        Me.kind_code.Name = "kind_code"
        Me.kind_code.ReadOnly = True
        Me.kind_code.Visible = False
        Me.kind_code.Width = 78
        '
        'name_code
        '
        Me.name_code.HeaderText = "name_code"
        Me.name_code.Name = "name_code"
        Me.name_code.ReadOnly = True
        Me.name_code.Visible = False
        Me.name_code.Width = 84
        '
        'name_name
        '
        Me.name_name.HeaderText = "廃棄物名称"
        Me.name_name.Name = "name_name"
        Me.name_name.ReadOnly = True
        Me.name_name.Width = 91
        '
        'quant
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "#,##0.000"
        Me.quant.DefaultCellStyle = DataGridViewCellStyle8
        Me.quant.HeaderText = "数量"
        Me.quant.Name = "quant"
        Me.quant.ReadOnly = True
        Me.quant.Width = 55
        '
        'un_code
        '
        Me.un_code.HeaderText = "un_code"
        Me.un_code.Name = "un_code"
        Me.un_code.ReadOnly = True
        Me.un_code.Visible = False
        Me.un_code.Width = 69
        '
        'un_name
        '
        Me.un_name.HeaderText = "単位"
        Me.un_name.Name = "un_name"
        Me.un_name.ReadOnly = True
        Me.un_name.Width = 55
        '
        'h_code
        '
        Me.h_code.HeaderText = "h_code"
        Me.h_code.Name = "h_code"
        Me.h_code.ReadOnly = True
        Me.h_code.Visible = False
        Me.h_code.Width = 63
        '
        'h_name
        '
        Me.h_name.HeaderText = "排出事業者名"
        Me.h_name.Name = "h_name"
        Me.h_name.ReadOnly = True
        Me.h_name.Width = 103
        '
        'j_code
        '
        Me.j_code.HeaderText = "j_code"
        Me.j_code.Name = "j_code"
        Me.j_code.ReadOnly = True
        Me.j_code.Visible = False
        Me.j_code.Width = 60
        '
        'j_name
        '
        Me.j_name.HeaderText = "排出事業場名"
        Me.j_name.Name = "j_name"
        Me.j_name.ReadOnly = True
        Me.j_name.Width = 103
        '
        't_code
        '
        Me.t_code.HeaderText = "t_code"
        Me.t_code.Name = "t_code"
        Me.t_code.ReadOnly = True
        Me.t_code.Visible = False
        Me.t_code.Width = 61
        '
        't_name
        '
        Me.t_name.HeaderText = "運搬受託者"
        Me.t_name.Name = "t_name"
        Me.t_name.ReadOnly = True
        Me.t_name.Width = 91
        '
        's_code
        '
        Me.s_code.HeaderText = "s_code"
        Me.s_code.Name = "s_code"
        Me.s_code.ReadOnly = True
        Me.s_code.Visible = False
        Me.s_code.Width = 63
        '
        's_name
        '
        Me.s_name.HeaderText = "処分受託者"
        Me.s_name.Name = "s_name"
        Me.s_name.ReadOnly = True
        Me.s_name.Width = 91
        '
        'co_code
        '
        Me.co_code.HeaderText = "co_code"
        Me.co_code.Name = "co_code"
        Me.co_code.ReadOnly = True
        Me.co_code.Visible = False
        Me.co_code.Width = 69
        '
        'co_name
        '
        Me.co_name.HeaderText = "処理区分"
        Me.co_name.Name = "co_name"
        Me.co_name.ReadOnly = True
        Me.co_name.Width = 79
        '
        'sh_code
        '
        Me.sh_code.HeaderText = "sh_code"
        Me.sh_code.Name = "sh_code"
        Me.sh_code.ReadOnly = True
        Me.sh_code.Visible = False
        Me.sh_code.Width = 69
        '
        'sh_name
        '
        Me.sh_name.HeaderText = "処分方法"
        Me.sh_name.Name = "sh_name"
        Me.sh_name.ReadOnly = True
        Me.sh_name.Width = 79
        '
        't_date
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Format = "yyyy/MM/dd"
        Me.t_date.DefaultCellStyle = DataGridViewCellStyle9
        Me.t_date.HeaderText = "運搬終了日"
        Me.t_date.Name = "t_date"
        Me.t_date.ReadOnly = True
        Me.t_date.Width = 91
        '
        's_date
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Format = "yyyy/MM/dd"
        Me.s_date.DefaultCellStyle = DataGridViewCellStyle10
        Me.s_date.HeaderText = "処分終了日"
        Me.s_date.Name = "s_date"
        Me.s_date.ReadOnly = True
        Me.s_date.Width = 91
        '
        'ss_date
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.Format = "yyyy/MM/dd"
        Me.ss_date.DefaultCellStyle = DataGridViewCellStyle11
        Me.ss_date.HeaderText = "最終処分日"
        Me.ss_date.Name = "ss_date"
        Me.ss_date.ReadOnly = True
        Me.ss_date.Width = 91
        '
        'u_date
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Format = "yyyy/MM/dd"
        Me.u_date.DefaultCellStyle = DataGridViewCellStyle12
        Me.u_date.HeaderText = "最終更新日"
        Me.u_date.Name = "u_date"
        Me.u_date.ReadOnly = True
        Me.u_date.Width = 91
        '
        'u_tanto
        '
        Me.u_tanto.HeaderText = "u_tanto"
        Me.u_tanto.Name = "u_tanto"
        Me.u_tanto.ReadOnly = True
        Me.u_tanto.Visible = False
        Me.u_tanto.Width = 65
        '
        'u_name
        '
        Me.u_name.HeaderText = "最終更新者"
        Me.u_name.Name = "u_name"
        Me.u_name.ReadOnly = True
        Me.u_name.Width = 91
        '
        'dteMdate
        '
        Me.dteMdate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dteMdate.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.dteMdate.CursorPosition = GrapeCity.Win.Input.DateCursorPosition.None
        Me.dteMdate.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.dteMdate.DisabledForeColor = System.Drawing.Color.Black
        Me.dteMdate.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteMdate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.VisibleWhenHover, System.Windows.Forms.FlatStyle.System)
        Me.dteMdate.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteMdate.DropDownCalendar.HeaderFormat = "ggg ee年 MM月"
        Me.dteMdate.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2006, 4, 3, 0, 0, 0, 0))
        Me.dteMdate.DropDownCalendar.Size = New System.Drawing.Size(172, 187)
        Me.dteMdate.DropDownCalendar.UseHeaderFormat = True
        Me.dteMdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dteMdate.Format = New GrapeCity.Win.Input.DateFormat("gee/MM/dd", " ", "yyyy/MM/dd")
        Me.dteMdate.Location = New System.Drawing.Point(109, 256)
        Me.dteMdate.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dteMdate.MaxDate = New GrapeCity.Win.Input.DateTimeEx(New Date(9999, 1, 1, 0, 0, 0, 0))
        Me.dteMdate.MinDate = New GrapeCity.Win.Input.DateTimeEx(New Date(1900, 1, 1, 0, 0, 0, 0))
        Me.dteMdate.Name = "dteMdate"
        Me.dteMdate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward})
        Me.dteMdate.ShowContextMenu = False
        Me.dteMdate.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.dteMdate.Size = New System.Drawing.Size(120, 20)
        Me.dteMdate.TabIndex = 114
        Me.dteMdate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.dteMdate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.dteMdate.Value = Nothing
        Me.dteMdate.Visible = False
        '
        'lblMdate
        '
        Me.lblMdate.BackColor = System.Drawing.Color.MidnightBlue
        Me.lblMdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMdate.ForeColor = System.Drawing.Color.White
        Me.lblMdate.Location = New System.Drawing.Point(6, 255)
        Me.lblMdate.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblMdate.Name = "lblMdate"
        Me.lblMdate.Size = New System.Drawing.Size(100, 20)
        Me.lblMdate.TabIndex = 115
        Me.lblMdate.Text = "交付開始日"
        Me.lblMdate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMdate.Visible = False
        '
        'frmHimoFind
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.dgvMani)
        Me.Controls.Add(Me.grpSearch)
        Me.Controls.Add(Me.btnAgre)
        Me.Controls.Add(Me.btnClose)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1024, 700)
        Me.Name = "frmHimoFind"
        Me.Text = "ＡＳＰマニフェスト検索"
        Me.grpSearch.ResumeLayout(False)
        CType(Me.cmbHimoChk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtOrdEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtOrdSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMnoEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMnoSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtSname, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbScode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbUncode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbComp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numQuant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbNcode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbKcode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtSSname, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSScode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTname, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTcode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtJname, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbJcode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtHname, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbHcode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbShcode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCocode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numKeyEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numKeySta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteUdateEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteUdateSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteSSdateEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteSSdateSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteSdateEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteSdateSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteTdateEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteTdateSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteMdateEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteMdateSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvMani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteMdate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
