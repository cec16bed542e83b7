Partial Class frmWebDownload
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.cmbScd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbScd.IntegralHeight = False
        Me.cmbScd.ItemHeight = 18
        Me.cmbScd.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.AutoCompletingListBoxStyle
        Me.cmbScd.Location = New System.Drawing.Point(563, 258)
        Me.cmbScd.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbScd.MaxDropDownItems = 20
        Me.cmbScd.Name = "cmbScd"
        Me.cmbScd.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbScd.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbScd.ShowContextMenu = False
        Me.cmbScd.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbScd.Size = New System.Drawing.Size(30, 20)
        Me.cmbScd.TabIndex = 58
        Me.cmbScd.Tag = "dgvManiR18"
        Me.cmbScd.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbScd.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbScd.Value = ""
        Me.cmbScd.Visible = False
        '
        'cmbSJcd
        '
        Me.cmbSJcd.AutoSelect = True
        Me.cmbSJcd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbSJcd.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cmbSJcd.DescriptionAutoFit = False
        Me.cmbSJcd.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.cmbSJcd.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbSJcd.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbSJcd.DropDownShadow = True
        Me.cmbSJcd.DropDownWidth = 150
        Me.cmbSJcd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSJcd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbSJcd.IntegralHeight = False
        Me.cmbSJcd.ItemHeight = 18
        Me.cmbSJcd.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.AutoCompletingListBoxStyle
        Me.cmbSJcd.Location = New System.Drawing.Point(596, 258)
        Me.cmbSJcd.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbSJcd.MaxDropDownItems = 20
        Me.cmbSJcd.Name = "cmbSJcd"
        Me.cmbSJcd.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbSJcd.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbSJcd.ShowContextMenu = False
        Me.cmbSJcd.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbSJcd.Size = New System.Drawing.Size(30, 20)
        Me.cmbSJcd.TabIndex = 59
        Me.cmbSJcd.Tag = "dgvManiR18"
        Me.cmbSJcd.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbSJcd.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbSJcd.Value = ""
        Me.cmbSJcd.Visible = False
        '
        'cmbKind
        '
        Me.cmbKind.AutoSelect = True
        Me.cmbKind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbKind.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cmbKind.DescriptionAutoFit = False
        Me.cmbKind.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.cmbKind.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbKind.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbKind.DropDownShadow = True
        Me.cmbKind.DropDownWidth = 150
        Me.cmbKind.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbKind.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbKind.IntegralHeight = False
        Me.cmbKind.ItemHeight = 18
        Me.cmbKind.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.AutoCompletingListBoxStyle
        Me.cmbKind.Location = New System.Drawing.Point(629, 258)
        Me.cmbKind.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbKind.MaxDropDownItems = 20
        Me.cmbKind.Name = "cmbKind"
        Me.cmbKind.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbKind.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbKind.ShowContextMenu = False
        Me.cmbKind.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbKind.Size = New System.Drawing.Size(30, 20)
        Me.cmbKind.TabIndex = 60
        Me.cmbKind.Tag = "dgvManiR18"
        Me.cmbKind.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbKind.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbKind.Value = ""
        Me.cmbKind.Visible = False
        '
        'cmbName
        '
        Me.cmbName.AutoSelect = True
        Me.cmbName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cmbName.DescriptionAutoFit = False
        Me.cmbName.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.cmbName.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbName.DropDownShadow = True
        Me.cmbName.DropDownWidth = 150
        Me.cmbName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbName.IntegralHeight = False
        Me.cmbName.ItemHeight = 18
        Me.cmbName.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.AutoCompletingListBoxStyle
        Me.cmbName.Location = New System.Drawing.Point(662, 258)
        Me.cmbName.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbName.MaxDropDownItems = 20
        Me.cmbName.Name = "cmbName"
        Me.cmbName.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbName.ShowContextMenu = False
        Me.cmbName.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbName.Size = New System.Drawing.Size(30, 20)
        Me.cmbName.TabIndex = 61
        Me.cmbName.Tag = "dgvManiR18"
        Me.cmbName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbName.Value = ""
        Me.cmbName.Visible = False
        '
        'cmbMani
        '
        Me.cmbMani.AutoSelect = True
        Me.cmbMani.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbMani.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cmbMani.DescriptionAutoFit = False
        Me.cmbMani.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.cmbMani.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbMani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbMani.DropDownShadow = True
        Me.cmbMani.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMani.DropDownWidth = 150
        Me.cmbMani.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbMani.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbMani.IntegralHeight = False
        Me.cmbMani.ItemHeight = 18
        Me.cmbMani.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "直行", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "積替", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "建設", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cmbMani.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.AutoCompletingListBoxStyle
        Me.cmbMani.Location = New System.Drawing.Point(728, 258)
        Me.cmbMani.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbMani.MaxDropDownItems = 20
        Me.cmbMani.Name = "cmbMani"
        Me.cmbMani.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbMani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbMani.ShowContextMenu = False
        Me.cmbMani.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbMani.Size = New System.Drawing.Size(30, 20)
        Me.cmbMani.TabIndex = 63
        Me.cmbMani.Tag = "dgvManiR18"
        Me.cmbMani.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbMani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbMani.Value = ""
        Me.cmbMani.Visible = False
        '
        'cmbUn
        '
        Me.cmbUn.AutoSelect = True
        Me.cmbUn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbUn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cmbUn.DescriptionAutoFit = False
        Me.cmbUn.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.cmbUn.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbUn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbUn.DropDownShadow = True
        Me.cmbUn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUn.DropDownWidth = 150
        Me.cmbUn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbUn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbUn.IntegralHeight = False
        Me.cmbUn.ItemHeight = 18
        Me.cmbUn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "直行", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "積替", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "建設", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cmbUn.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.AutoCompletingListBoxStyle
        Me.cmbUn.Location = New System.Drawing.Point(761, 258)
        Me.cmbUn.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbUn.MaxDropDownItems = 20
        Me.cmbUn.Name = "cmbUn"
        Me.cmbUn.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbUn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbUn.ShowContextMenu = False
        Me.cmbUn.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbUn.Size = New System.Drawing.Size(30, 20)
        Me.cmbUn.TabIndex = 64
        Me.cmbUn.Tag = "dgvManiR18"
        Me.cmbUn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbUn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbUn.Value = ""
        Me.cmbUn.Visible = False
        '
        'cmbFg
        '
        Me.cmbFg.AutoSelect = True
        Me.cmbFg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbFg.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cmbFg.DescriptionAutoFit = False
        Me.cmbFg.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.cmbFg.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbFg.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbFg.DropDownShadow = True
        Me.cmbFg.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFg.DropDownWidth = 150
        Me.cmbFg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbFg.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbFg.IntegralHeight = False
        Me.cmbFg.ItemHeight = 18
        Me.cmbFg.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "直行", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "積替", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "建設", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cmbFg.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.AutoCompletingListBoxStyle
        Me.cmbFg.Location = New System.Drawing.Point(794, 258)
        Me.cmbFg.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbFg.MaxDropDownItems = 20
        Me.cmbFg.Name = "cmbFg"
        Me.cmbFg.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbFg.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbFg.ShowContextMenu = False
        Me.cmbFg.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbFg.Size = New System.Drawing.Size(30, 20)
        Me.cmbFg.TabIndex = 65
        Me.cmbFg.Tag = "dgvManiR18"
        Me.cmbFg.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbFg.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbFg.Value = ""
        Me.cmbFg.Visible = False
        '
        'cmbCo
        '
        Me.cmbCo.AutoSelect = True
        Me.cmbCo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbCo.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cmbCo.DescriptionAutoFit = False
        Me.cmbCo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.cmbCo.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbCo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbCo.DropDownShadow = True
        Me.cmbCo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCo.DropDownWidth = 150
        Me.cmbCo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbCo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbCo.IntegralHeight = False
        Me.cmbCo.ItemHeight = 18
        Me.cmbCo.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "直行", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "積替", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "建設", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cmbCo.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.AutoCompletingListBoxStyle
        Me.cmbCo.Location = New System.Drawing.Point(827, 258)
        Me.cmbCo.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbCo.MaxDropDownItems = 20
        Me.cmbCo.Name = "cmbCo"
        Me.cmbCo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbCo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbCo.ShowContextMenu = False
        Me.cmbCo.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbCo.Size = New System.Drawing.Size(30, 20)
        Me.cmbCo.TabIndex = 66
        Me.cmbCo.Tag = "dgvManiR18"
        Me.cmbCo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbCo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbCo.Value = ""
        Me.cmbCo.Visible = False
        '
        'cmbSh
        '
        Me.cmbSh.AutoSelect = True
        Me.cmbSh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbSh.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cmbSh.DescriptionAutoFit = False
        Me.cmbSh.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.cmbSh.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbSh.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbSh.DropDownShadow = True
        Me.cmbSh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSh.DropDownWidth = 150
        Me.cmbSh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSh.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbSh.IntegralHeight = False
        Me.cmbSh.ItemHeight = 18
        Me.cmbSh.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "直行", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "積替", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "建設", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cmbSh.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.AutoCompletingListBoxStyle
        Me.cmbSh.Location = New System.Drawing.Point(860, 258)
        Me.cmbSh.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbSh.MaxDropDownItems = 20
        Me.cmbSh.Name = "cmbSh"
        Me.cmbSh.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbSh.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbSh.ShowContextMenu = False
        Me.cmbSh.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbSh.Size = New System.Drawing.Size(30, 20)
        Me.cmbSh.TabIndex = 67
        Me.cmbSh.Tag = "dgvManiR18"
        Me.cmbSh.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbSh.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbSh.Value = ""
        Me.cmbSh.Visible = False
        '
        'cmbSun
        '
        Me.cmbSun.AutoSelect = True
        Me.cmbSun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbSun.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cmbSun.DescriptionAutoFit = False
        Me.cmbSun.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.cmbSun.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbSun.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbSun.DropDownShadow = True
        Me.cmbSun.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSun.DropDownWidth = 150
        Me.cmbSun.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSun.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbSun.IntegralHeight = False
        Me.cmbSun.ItemHeight = 18
        Me.cmbSun.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "直行", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "積替", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "建設", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cmbSun.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.AutoCompletingListBoxStyle
        Me.cmbSun.Location = New System.Drawing.Point(893, 258)
        Me.cmbSun.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbSun.MaxDropDownItems = 20
        Me.cmbSun.Name = "cmbSun"
        Me.cmbSun.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbSun.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbSun.ShowContextMenu = False
        Me.cmbSun.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbSun.Size = New System.Drawing.Size(30, 20)
        Me.cmbSun.TabIndex = 68
        Me.cmbSun.Tag = "dgvManiR18"
        Me.cmbSun.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbSun.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbSun.Value = ""
        Me.cmbSun.Visible = False
        '
        'dgvManiE01
        '
        Me.dgvManiE01.AllowUserToAddRows = False
        Me.dgvManiE01.AllowUserToDeleteRows = False
        Me.dgvManiE01.AllowUserToResizeRows = False
        Me.dgvManiE01.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvManiE01.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle47.BackColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle47.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle47.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle47.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle47.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvManiE01.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle47
        Me.dgvManiE01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvManiE01.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LayoutNoE01, Me.KinouNoE01, Me.ErrCodeE01, Me.KeyNumE01, Me.MnoE01, Me.dt_AutoNumE01})
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle48.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle48.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle48.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle48.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle48.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvManiE01.DefaultCellStyle = DataGridViewCellStyle48
        Me.dgvManiE01.EnableHeadersVisualStyles = False
        Me.dgvManiE01.Location = New System.Drawing.Point(728, 172)
        Me.dgvManiE01.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dgvManiE01.Name = "dgvManiE01"
        Me.dgvManiE01.ReadOnly = True
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle49.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle49.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle49.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle49.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle49.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvManiE01.RowHeadersDefaultCellStyle = DataGridViewCellStyle49
        Me.dgvManiE01.RowTemplate.Height = 23
        Me.dgvManiE01.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvManiE01.Size = New System.Drawing.Size(30, 30)
        Me.dgvManiE01.TabIndex = 59
        '
        'LayoutNoE01
        '
        Me.LayoutNoE01.HeaderText = "レイアウト番号"
        Me.LayoutNoE01.Name = "LayoutNoE01"
        Me.LayoutNoE01.ReadOnly = True
        Me.LayoutNoE01.Visible = False
        Me.LayoutNoE01.Width = 99
        '
        'KinouNoE01
        '
        Me.KinouNoE01.HeaderText = "機能番号"
        Me.KinouNoE01.Name = "KinouNoE01"
        Me.KinouNoE01.ReadOnly = True
        Me.KinouNoE01.Visible = False
        Me.KinouNoE01.Width = 79
        '
        'ErrCodeE01
        '
        Me.ErrCodeE01.HeaderText = "エラーコード"
        Me.ErrCodeE01.Name = "ErrCodeE01"
        Me.ErrCodeE01.ReadOnly = True
        Me.ErrCodeE01.Width = 85
        '
        'KeyNumE01
        '
        DataGridViewCellStyle50.Format = "#"
        Me.KeyNumE01.DefaultCellStyle = DataGridViewCellStyle50
        Me.KeyNumE01.HeaderText = "登録番号"
        Me.KeyNumE01.Name = "KeyNumE01"
        Me.KeyNumE01.ReadOnly = True
        Me.KeyNumE01.Width = 79
        '
        'MnoE01
        '
        DataGridViewCellStyle51.Format = "#"
        Me.MnoE01.DefaultCellStyle = DataGridViewCellStyle51
        Me.MnoE01.HeaderText = "電子番号"
        Me.MnoE01.Name = "MnoE01"
        Me.MnoE01.ReadOnly = True
        Me.MnoE01.Width = 79
        '
        'dt_AutoNumE01
        '
        Me.dt_AutoNumE01.HeaderText = "DT_登録番号"
        Me.dt_AutoNumE01.Name = "dt_AutoNumE01"
        Me.dt_AutoNumE01.ReadOnly = True
        Me.dt_AutoNumE01.Visible = False
        Me.dt_AutoNumE01.Width = 102
        '
        'cmbYb
        '
        Me.cmbYb.AutoSelect = True
        Me.cmbYb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbYb.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cmbYb.DescriptionAutoFit = False
        Me.cmbYb.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.cmbYb.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbYb.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbYb.DropDownShadow = True
        Me.cmbYb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbYb.DropDownWidth = 150
        Me.cmbYb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbYb.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbYb.IntegralHeight = False
        Me.cmbYb.ItemHeight = 18
        Me.cmbYb.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.AutoCompletingListBoxStyle
        Me.cmbYb.Location = New System.Drawing.Point(497, 281)
        Me.cmbYb.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbYb.MaxDropDownItems = 20
        Me.cmbYb.Name = "cmbYb"
        Me.cmbYb.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbYb.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbYb.ShowContextMenu = False
        Me.cmbYb.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbYb.Size = New System.Drawing.Size(30, 20)
        Me.cmbYb.TabIndex = 69
        Me.cmbYb.Tag = "dgvManiR02"
        Me.cmbYb.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbYb.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbYb.Value = ""
        Me.cmbYb.Visible = False
        '
        'cmbTcd
        '
        Me.cmbTcd.AutoSelect = True
        Me.cmbTcd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbTcd.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cmbTcd.DescriptionAutoFit = False
        Me.cmbTcd.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.cmbTcd.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbTcd.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbTcd.DropDownShadow = True
        Me.cmbTcd.DropDownWidth = 150
        Me.cmbTcd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTcd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbTcd.IntegralHeight = False
        Me.cmbTcd.ItemHeight = 18
        Me.cmbTcd.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.AutoCompletingListBoxStyle
        Me.cmbTcd.Location = New System.Drawing.Point(497, 304)
        Me.cmbTcd.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbTcd.MaxDropDownItems = 20
        Me.cmbTcd.Name = "cmbTcd"
        Me.cmbTcd.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbTcd.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbTcd.ShowContextMenu = False
        Me.cmbTcd.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbTcd.Size = New System.Drawing.Size(30, 20)
        Me.cmbTcd.TabIndex = 70
        Me.cmbTcd.Tag = "dgvManiR19"
        Me.cmbTcd.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbTcd.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbTcd.Value = ""
        Me.cmbTcd.Visible = False
        '
        'cmbTJcd
        '
        Me.cmbTJcd.AutoSelect = True
        Me.cmbTJcd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbTJcd.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cmbTJcd.DescriptionAutoFit = False
        Me.cmbTJcd.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.cmbTJcd.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbTJcd.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbTJcd.DropDownShadow = True
        Me.cmbTJcd.DropDownWidth = 150
        Me.cmbTJcd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTJcd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbTJcd.IntegralHeight = False
        Me.cmbTJcd.ItemHeight = 18
        Me.cmbTJcd.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.AutoCompletingListBoxStyle
        Me.cmbTJcd.Location = New System.Drawing.Point(530, 304)
        Me.cmbTJcd.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbTJcd.MaxDropDownItems = 20
        Me.cmbTJcd.Name = "cmbTJcd"
        Me.cmbTJcd.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbTJcd.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbTJcd.ShowContextMenu = False
        Me.cmbTJcd.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbTJcd.Size = New System.Drawing.Size(30, 20)
        Me.cmbTJcd.TabIndex = 71
        Me.cmbTJcd.Tag = "dgvManiR19"
        Me.cmbTJcd.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbTJcd.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbTJcd.Value = ""
        Me.cmbTJcd.Visible = False
        '
        'cmbTun
        '
        Me.cmbTun.AutoSelect = True
        Me.cmbTun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbTun.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cmbTun.DescriptionAutoFit = False
        Me.cmbTun.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.cmbTun.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbTun.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbTun.DropDownShadow = True
        Me.cmbTun.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTun.DropDownWidth = 150
        Me.cmbTun.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTun.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbTun.IntegralHeight = False
        Me.cmbTun.ItemHeight = 18
        Me.cmbTun.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.AutoCompletingListBoxStyle
        Me.cmbTun.Location = New System.Drawing.Point(563, 304)
        Me.cmbTun.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbTun.MaxDropDownItems = 20
        Me.cmbTun.Name = "cmbTun"
        Me.cmbTun.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbTun.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbTun.ShowContextMenu = False
        Me.cmbTun.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbTun.Size = New System.Drawing.Size(30, 20)
        Me.cmbTun.TabIndex = 72
        Me.cmbTun.Tag = "dgvManiR19"
        Me.cmbTun.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbTun.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbTun.Value = ""
        Me.cmbTun.Visible = False
        '
        'cmbYun
        '
        Me.cmbYun.AutoSelect = True
        Me.cmbYun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbYun.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cmbYun.DescriptionAutoFit = False
        Me.cmbYun.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.cmbYun.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbYun.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbYun.DropDownShadow = True
        Me.cmbYun.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbYun.DropDownWidth = 150
        Me.cmbYun.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbYun.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbYun.IntegralHeight = False
        Me.cmbYun.ItemHeight = 18
        Me.cmbYun.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.AutoCompletingListBoxStyle
        Me.cmbYun.Location = New System.Drawing.Point(596, 304)
        Me.cmbYun.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbYun.MaxDropDownItems = 20
        Me.cmbYun.Name = "cmbYun"
        Me.cmbYun.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbYun.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbYun.ShowContextMenu = False
        Me.cmbYun.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbYun.Size = New System.Drawing.Size(30, 20)
        Me.cmbYun.TabIndex = 73
        Me.cmbYun.Tag = "dgvManiR19"
        Me.cmbYun.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbYun.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbYun.Value = ""
        Me.cmbYun.Visible = False
        '
        'cmbSScdR04
        '
        Me.cmbSScdR04.AutoSelect = True
        Me.cmbSScdR04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbSScdR04.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cmbSScdR04.DescriptionAutoFit = False
        Me.cmbSScdR04.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.cmbSScdR04.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbSScdR04.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbSScdR04.DropDownShadow = True
        Me.cmbSScdR04.DropDownWidth = 150
        Me.cmbSScdR04.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSScdR04.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbSScdR04.IntegralHeight = False
        Me.cmbSScdR04.ItemHeight = 18
        Me.cmbSScdR04.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.AutoCompletingListBoxStyle
        Me.cmbSScdR04.Location = New System.Drawing.Point(497, 327)
        Me.cmbSScdR04.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbSScdR04.MaxDropDownItems = 20
        Me.cmbSScdR04.Name = "cmbSScdR04"
        Me.cmbSScdR04.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbSScdR04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbSScdR04.ShowContextMenu = False
        Me.cmbSScdR04.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbSScdR04.Size = New System.Drawing.Size(30, 20)
        Me.cmbSScdR04.TabIndex = 74
        Me.cmbSScdR04.Tag = "dgvManiR04"
        Me.cmbSScdR04.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbSScdR04.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbSScdR04.Value = ""
        Me.cmbSScdR04.Visible = False
        '
        'cmbSSjcdR04
        '
        Me.cmbSSjcdR04.AutoSelect = True
        Me.cmbSSjcdR04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbSSjcdR04.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cmbSSjcdR04.DescriptionAutoFit = False
        Me.cmbSSjcdR04.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.cmbSSjcdR04.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbSSjcdR04.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbSSjcdR04.DropDownShadow = True
        Me.cmbSSjcdR04.DropDownWidth = 150
        Me.cmbSSjcdR04.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSSjcdR04.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbSSjcdR04.IntegralHeight = False
        Me.cmbSSjcdR04.ItemHeight = 18
        Me.cmbSSjcdR04.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.AutoCompletingListBoxStyle
        Me.cmbSSjcdR04.Location = New System.Drawing.Point(530, 327)
        Me.cmbSSjcdR04.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbSSjcdR04.MaxDropDownItems = 20
        Me.cmbSSjcdR04.Name = "cmbSSjcdR04"
        Me.cmbSSjcdR04.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbSSjcdR04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbSSjcdR04.ShowContextMenu = False
        Me.cmbSSjcdR04.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbSSjcdR04.Size = New System.Drawing.Size(30, 20)
        Me.cmbSSjcdR04.TabIndex = 75
        Me.cmbSSjcdR04.Tag = "dgvManiR04"
        Me.cmbSSjcdR04.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbSSjcdR04.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbSSjcdR04.Value = ""
        Me.cmbSSjcdR04.Visible = False
        '
        'cmbSSjcdR13
        '
        Me.cmbSSjcdR13.AutoSelect = True
        Me.cmbSSjcdR13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbSSjcdR13.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cmbSSjcdR13.DescriptionAutoFit = False
        Me.cmbSSjcdR13.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.cmbSSjcdR13.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbSSjcdR13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbSSjcdR13.DropDownShadow = True
        Me.cmbSSjcdR13.DropDownWidth = 150
        Me.cmbSSjcdR13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSSjcdR13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbSSjcdR13.IntegralHeight = False
        Me.cmbSSjcdR13.ItemHeight = 18
        Me.cmbSSjcdR13.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.AutoCompletingListBoxStyle
        Me.cmbSSjcdR13.Location = New System.Drawing.Point(530, 350)
        Me.cmbSSjcdR13.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbSSjcdR13.MaxDropDownItems = 20
        Me.cmbSSjcdR13.Name = "cmbSSjcdR13"
        Me.cmbSSjcdR13.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbSSjcdR13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbSSjcdR13.ShowContextMenu = False
        Me.cmbSSjcdR13.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbSSjcdR13.Size = New System.Drawing.Size(30, 20)
        Me.cmbSSjcdR13.TabIndex = 77
        Me.cmbSSjcdR13.Tag = "dgvManiR13"
        Me.cmbSSjcdR13.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbSSjcdR13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbSSjcdR13.Value = ""
        Me.cmbSSjcdR13.Visible = False
        '
        'cmbSScdR13
        '
        Me.cmbSScdR13.AutoSelect = True
        Me.cmbSScdR13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbSScdR13.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cmbSScdR13.DescriptionAutoFit = False
        Me.cmbSScdR13.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.cmbSScdR13.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbSScdR13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbSScdR13.DropDownShadow = True
        Me.cmbSScdR13.DropDownWidth = 150
        Me.cmbSScdR13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSScdR13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbSScdR13.IntegralHeight = False
        Me.cmbSScdR13.ItemHeight = 18
        Me.cmbSScdR13.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.AutoCompletingListBoxStyle
        Me.cmbSScdR13.Location = New System.Drawing.Point(497, 350)
        Me.cmbSScdR13.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbSScdR13.MaxDropDownItems = 20
        Me.cmbSScdR13.Name = "cmbSScdR13"
        Me.cmbSScdR13.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbSScdR13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbSScdR13.ShowContextMenu = False
        Me.cmbSScdR13.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbSScdR13.Size = New System.Drawing.Size(30, 20)
        Me.cmbSScdR13.TabIndex = 76
        Me.cmbSScdR13.Tag = "dgvManiR13"
        Me.cmbSScdR13.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbSScdR13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbSScdR13.Value = ""
        Me.cmbSScdR13.Visible = False
        '
        'cmbName2
        '
        Me.cmbName2.AutoSelect = True
        Me.cmbName2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbName2.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cmbName2.DescriptionAutoFit = False
        Me.cmbName2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.cmbName2.DisabledForeColor = System.Drawing.Color.Black
        Me.cmbName2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.cmbName2.DropDownShadow = True
        Me.cmbName2.DropDownWidth = 150
        Me.cmbName2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbName2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cmbName2.IntegralHeight = False
        Me.cmbName2.ItemHeight = 18
        Me.cmbName2.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "直行", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "積替", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "建設", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cmbName2.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.AutoCompletingListBoxStyle
        Me.cmbName2.Location = New System.Drawing.Point(695, 258)
        Me.cmbName2.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.cmbName2.MaxDropDownItems = 20
        Me.cmbName2.Name = "cmbName2"
        Me.cmbName2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.cmbName2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl})
        Me.cmbName2.ShowContextMenu = False
        Me.cmbName2.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cmbName2.Size = New System.Drawing.Size(30, 20)
        Me.cmbName2.TabIndex = 62
        Me.cmbName2.Tag = "dgvManiR18"
        Me.cmbName2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cmbName2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbName2.Value = ""
        Me.cmbName2.Visible = False
        '
        'dgvManiR32
        '
        Me.dgvManiR32.AllowUserToAddRows = False
        Me.dgvManiR32.AllowUserToDeleteRows = False
        Me.dgvManiR32.AllowUserToResizeRows = False
        Me.dgvManiR32.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvManiR32.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle52.BackColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle52.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle52.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle52.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle52.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvManiR32.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle52
        Me.dgvManiR32.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvManiR32.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LayoutNoR32, Me.KinouNoR32, Me.RadialCodeR32, Me.RadialNameR32, Me.RadialKbn1R32, Me.RadialKbn2R32, Me.RadialValueR32, Me.RadialUnCodeR32, Me.RadialUnNameR32, Me.MemoR32, Me.ErrCntR32, Me.web_KeyNumR32, Me.web_MnoR32, Me.dt_AutoNumR32})
    End Sub

End Class
