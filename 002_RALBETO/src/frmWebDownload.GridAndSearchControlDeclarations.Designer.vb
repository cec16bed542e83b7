Partial Class frmWebDownload
    Inherits System.Windows.Forms.Form

    Friend WithEvents funcKey As GrapeCity.Win.Input.FunctionKey
    Friend WithEvents dgvManiR18 As System.Windows.Forms.DataGridView
    Friend WithEvents dgvManiR02 As System.Windows.Forms.DataGridView
    Friend WithEvents dgvManiR19 As System.Windows.Forms.DataGridView
    Friend WithEvents dgvManiR04 As System.Windows.Forms.DataGridView
    Friend WithEvents dgvManiR13 As System.Windows.Forms.DataGridView
    Friend WithEvents dgvManiR05 As System.Windows.Forms.DataGridView
    Friend WithEvents dgvManiR06 As System.Windows.Forms.DataGridView
    Friend WithEvents dgvManiR08 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rbnMno As System.Windows.Forms.RadioButton
    Friend WithEvents rbnMdate As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbEdiCode As GrapeCity.Win.Input.Combo
    Friend WithEvents edtEdiName As GrapeCity.Win.Input.Edit
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dteMdatee As GrapeCity.Win.Input.Date
    Friend WithEvents dteMdates As GrapeCity.Win.Input.Date
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnQuery As System.Windows.Forms.Button
    Friend WithEvents cmbFindItem As GrapeCity.Win.Input.Combo
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numMnoe As GrapeCity.Win.Input.Number
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents numMnos As GrapeCity.Win.Input.Number
    Friend WithEvents chkTodate As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents numManiCnt As GrapeCity.Win.Input.Number
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents cmbHcd As GrapeCity.Win.Input.Combo
    Friend WithEvents cmbJcd As GrapeCity.Win.Input.Combo
    Friend WithEvents cmbScd As GrapeCity.Win.Input.Combo
    Friend WithEvents cmbSJcd As GrapeCity.Win.Input.Combo

End Class
