' Declares a Windows Forms window built from GrapeCity input controls (text edits, combos, number
' and date boxes, a balloon tip), standard radio buttons, buttons, labels and a set of data grid
' text columns. It also holds size constants, two Boolean flags, a web service object and user
' values. Construction runs the field initializers first and then InitializeComponent, which
' creates the controls. Dispose releases the designer's component container before the base form
' tears down its own resources.
Imports GrapeCity.Win.Input

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHimoFind
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if releasing the components container
        ' throws.
        Try
            ' The container is released only on an explicit Dispose (disposing True), not when
            ' called from finalization. The Nothing check covers a form whose designer created no
            ' container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers bind to these controls through Handles clauses. Replacing a
    ''' field's instance re-attaches those handlers to the new control.
    ''' </summary>
    Friend WithEvents edtSname As GrapeCity.Win.Input.Edit
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents cmbScode As GrapeCity.Win.Input.Combo
    Friend WithEvents numMnoEnd As GrapeCity.Win.Input.Number
    Friend WithEvents numMnoSta As GrapeCity.Win.Input.Number
    Friend WithEvents rbnTransOff As System.Windows.Forms.RadioButton
    Friend WithEvents rbnTransOn As System.Windows.Forms.RadioButton
    Friend WithEvents edtCount As GrapeCity.Win.Input.Edit
    Friend WithEvents edtOrdEnd As GrapeCity.Win.Input.Edit
    Friend WithEvents edtOrdSta As GrapeCity.Win.Input.Edit
    Friend WithEvents btnHkana As System.Windows.Forms.Button
    Friend WithEvents btnSSkana As System.Windows.Forms.Button
    Friend WithEvents btnSkana As System.Windows.Forms.Button
    Friend WithEvents btnTkana As System.Windows.Forms.Button
    ''' <summary>
    ''' Each of these fields holds one grid text column object. Because they are declared
    ''' WithEvents, column events can also be handled by name.
    ''' </summary>
    Friend WithEvents key_num As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m_no As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ord_no As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kind_code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents name_code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents name_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents quant As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents un_code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents un_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents h_code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents h_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents j_code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents j_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents t_code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents t_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s_code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents co_code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents co_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sh_code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sh_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents t_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ss_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents u_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents u_tanto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents u_name As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Because this tip control is held WithEvents, its events can be handled directly.
    ''' </summary>
    Friend WithEvents TipMsg As GrapeCity.Win.Input.BalloonTip
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents cmbHimoChk As GrapeCity.Win.Input.Combo
    Friend WithEvents lblMdate As System.Windows.Forms.Label
    Friend WithEvents dteMdate As GrapeCity.Win.Input.Date

#Region "定数宣言"
    ''' <summary>
    ''' As Private Const values, these sizes are fixed at compile time and visible only inside this
    ''' class.
    ''' </summary>
    Private Const HIMOFIND_WIDTH As Integer = 37                                '検索画面の幅
    Private Const HIMOFIND_HEIGHT As Integer = 376                               '検索画面の高さ
#End Region

#Region "変数宣言"
    'Tipメッセージ
    Private m_comboErrInfo As BalloonTipInfo = New BalloonTipInfo

    'WEBサービス
    Private m_cWeb As Cls_WebData = Nothing
    ''' <summary>
    ''' This value starts at 0 for each new form instance.
    ''' </summary>
    Private m_iWeb As Integer = 0              'WEBサービス戻り値用

    ''' <summary>
    ''' Both flags start False on every new instance, so any state they track begins unset each time
    ''' the form is created.
    ''' </summary>
    Private m_bOpen As Boolean = False       '起動判断フラグ
    Private m_bFind As Boolean = False       '検索判断フラグ

    'WEBサービス用
    Private m_iUser As Integer = 0
    Private m_sPass As String = ""

#End Region

    ''' <summary>
    ''' InitializeComponent must run before any code touches the control fields, because those
    ''' fields stay Nothing until it creates the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
