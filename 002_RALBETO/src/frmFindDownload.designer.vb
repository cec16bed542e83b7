Imports GrapeCity.Win.Input

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFindDownload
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

    Friend WithEvents contMani As GrapeCity.Win.Input.Container
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btnKanaPlace As System.Windows.Forms.Button
    Friend WithEvents dteM_dateF As GrapeCity.Win.Input.Date
    Friend WithEvents dteM_dateT As GrapeCity.Win.Input.Date
    Friend WithEvents cmbDispose As GrapeCity.Win.Input.Combo
    Friend WithEvents numM_noF As GrapeCity.Win.Input.Number
    Friend WithEvents numM_noT As GrapeCity.Win.Input.Number
    Friend WithEvents cmbClient As GrapeCity.Win.Input.Combo
    Friend WithEvents lblT3_date As System.Windows.Forms.Label
    Friend WithEvents edtClient As GrapeCity.Win.Input.Edit
    Friend WithEvents lblT3_dateKara As System.Windows.Forms.Label
    Friend WithEvents cmbClientPlace As GrapeCity.Win.Input.Combo
    Friend WithEvents dteT3_dateT As GrapeCity.Win.Input.Date
    Friend WithEvents edtClientPlace As GrapeCity.Win.Input.Edit
    Friend WithEvents dteT3_dateF As GrapeCity.Win.Input.Date
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblT2_date As System.Windows.Forms.Label
    Friend WithEvents cmbCarry As GrapeCity.Win.Input.Combo
    Friend WithEvents lblT2_dateKara As System.Windows.Forms.Label
    Friend WithEvents dteT2_dateT As GrapeCity.Win.Input.Date
    Friend WithEvents edtCarry As GrapeCity.Win.Input.Edit
    Friend WithEvents dteT2_dateF As GrapeCity.Win.Input.Date
    Friend WithEvents edtDispose As GrapeCity.Win.Input.Edit
    Friend WithEvents dteT_dateF As GrapeCity.Win.Input.Date
    Friend WithEvents btnKanaCarry3 As System.Windows.Forms.Button
    Friend WithEvents dteT_dateT As GrapeCity.Win.Input.Date
    Friend WithEvents lblCarry3 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents edtCarry3 As GrapeCity.Win.Input.Edit
    Friend WithEvents dteS_dateF As GrapeCity.Win.Input.Date
    Friend WithEvents cmbCarry3 As GrapeCity.Win.Input.Combo
    Friend WithEvents dteS_dateT As GrapeCity.Win.Input.Date
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dteSs_dateF As GrapeCity.Win.Input.Date
    Friend WithEvents dteSs_dateT As GrapeCity.Win.Input.Date
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblClient As System.Windows.Forms.Label
    Friend WithEvents btnKanaCarry2 As System.Windows.Forms.Button
    Friend WithEvents lblClientPlace As System.Windows.Forms.Label
    Friend WithEvents lblCarry2 As System.Windows.Forms.Label
    Friend WithEvents lblCarry As System.Windows.Forms.Label
    Friend WithEvents edtCarry2 As GrapeCity.Win.Input.Edit
    Friend WithEvents lblDispose As System.Windows.Forms.Label
    Friend WithEvents cmbCarry2 As GrapeCity.Win.Input.Combo
    Friend WithEvents lblM_noStart As System.Windows.Forms.Label
    Friend WithEvents lblT_dateStart As System.Windows.Forms.Label
    Friend WithEvents lblS_dateStart As System.Windows.Forms.Label
    Friend WithEvents lblM_dateStart As System.Windows.Forms.Label
    Friend WithEvents lblSs_dateStart As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents dteU_dateF As GrapeCity.Win.Input.Date
    Friend WithEvents dteU_dateT As GrapeCity.Win.Input.Date
    Friend WithEvents btnFindName As System.Windows.Forms.Button
    Friend WithEvents btnKanaDispose As System.Windows.Forms.Button
    Friend WithEvents cmbShobun As GrapeCity.Win.Input.Combo
    Friend WithEvents btnKanaCarry As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents btnKanaClient As System.Windows.Forms.Button
    Friend WithEvents cmbShori As GrapeCity.Win.Input.Combo
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents edtDisposePlace As GrapeCity.Win.Input.Edit
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cmbDisposePlace As GrapeCity.Win.Input.Combo
    Friend WithEvents lblT5_date As System.Windows.Forms.Label
    Friend WithEvents lblT5_dateKara As System.Windows.Forms.Label
    Friend WithEvents dteT5_dateT As GrapeCity.Win.Input.Date
    Friend WithEvents dteT5_dateF As GrapeCity.Win.Input.Date
    Friend WithEvents lblT4_date As System.Windows.Forms.Label
    Friend WithEvents lblT4_dateKara As System.Windows.Forms.Label
    Friend WithEvents dteT4_dateT As GrapeCity.Win.Input.Date
    Friend WithEvents dteT4_dateF As GrapeCity.Win.Input.Date
    Friend WithEvents btnKanaCarry5 As System.Windows.Forms.Button
    Friend WithEvents lblCarry5 As System.Windows.Forms.Label
    Friend WithEvents edtCarry5 As GrapeCity.Win.Input.Edit
    Friend WithEvents cmbCarry5 As GrapeCity.Win.Input.Combo
    Friend WithEvents btnKanaCarry4 As System.Windows.Forms.Button
    Friend WithEvents lblCarry4 As System.Windows.Forms.Label
    Friend WithEvents edtCarry4 As GrapeCity.Win.Input.Edit
    Friend WithEvents cmbCarry4 As GrapeCity.Win.Input.Combo
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents edtName As GrapeCity.Win.Input.Edit
    Friend WithEvents cmbName As GrapeCity.Win.Input.Combo
    Friend WithEvents lblKind As System.Windows.Forms.Label
    Friend WithEvents edtKind As GrapeCity.Win.Input.Edit
    Friend WithEvents cmbKind As GrapeCity.Win.Input.Combo
    Friend WithEvents TipMsg As GrapeCity.Win.Input.BalloonTip
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbManiKind As GrapeCity.Win.Input.Combo
    Friend WithEvents cmdDo As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnKanaDisposePlace As System.Windows.Forms.Button
End Class
