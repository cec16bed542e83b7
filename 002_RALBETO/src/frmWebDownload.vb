' Declares the fields and constants of a Windows Forms form class whose other members are written
' in further partial declarations: grid columns, a checkbox and a label, fixed codes and paths,
' and the state those members share. The grid columns fall into sets by their name suffix (R19,
' R04, R18), and each suffix from R18 to E01 also has a typed data table field and a grid-number
' constant. Each error state is a single bit, so several can be held in one integer; for example
' WEBDOWN_ERR_R18 (1) Or WEBDOWN_ERR_R04 (128) gives 129, and 129 And 128 is nonzero. Grid numbers
' and manifest states are plain consecutive codes instead. The child form, table and array fields
' start as Nothing and must be assigned before use.
Option Explicit On

Imports System.Threading

Imports GrapeCity.Win.Input

Imports Cls_WebData
Imports RALBETO_Data
Imports RALBETO_Data.RALBETO_Data
Imports RALBETO_Select
Imports RALBETO_Utls
Imports RALBETO_Utls.CWebUtl
Imports RALBETO_IchiroManifest
Imports RALBETO_IchiroMaster
Imports RALBETO_KingCommon

Imports DefineSql = RALBETO_Utls.DefineSql

''' <summary>
''' ＷＥＢ連携（ダウンロード）クラス
''' </summary>
''' <remarks></remarks>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmWebDownload
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Columns ending in R19 make up one grid's column set, and the suffix is the only thing here
    ''' that groups them, so a new column for that grid should keep it. Friend WithEvents lets event
    ''' handlers in the other partial parts bind to each column through a Handles clause.
    ''' </summary>
    Friend WithEvents Tadr1R19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tadr2R19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tadr3R19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tadr4R19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TtelR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TfaxR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TlnoR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T2edinoR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T2nameR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T2ynoR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T2adr1R19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T2adr2R19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T2adr3R19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T2adr4R19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T2telR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T2faxR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T2lnoR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UhCodeR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UtantoR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UsyaryouR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UedinoR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnameR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UjnoR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UjkbnR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents db_TJcodeR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents db_TJnameR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UjnameR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UJynoR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ujadr1R19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ujadr2R19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ujadr3R19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ujadr4R19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UjtelR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TagreR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TdateR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TtantoR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TsyaryouR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TquantR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TuncodeR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents db_tUnCodeR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents db_tUnNameR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TyquantR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TyuncodeR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents db_yUnCodeR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents db_yUnNameR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ThtantoR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbikouR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ErrCntR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents web_KeyNumR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents web_MnoR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents web_tUnCodeR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents web_yUnCodeR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dt_AutoNumR19 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Columns ending in R04 form a second set, which has its own ErrCnt, web_KeyNum and web_Mno
    ''' columns, the same three that the R19 set carries.
    ''' </summary>
    Friend WithEvents LayoutNoR04 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KinouNoR04 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents db_SScodeR04 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents db_SSnameR04 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents db_SSjcodeR04 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents db_SSjnameR04 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SSnameR04 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SSynoR04 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SSadr1R04 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SSadr2R04 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SSadr3R04 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SSadr4R04 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SStelR04 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ErrCntR04 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents web_KeyNumR04 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents web_MnoR04 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Columns ending in R18 form a third set. The first five carry R13, R05, R06, R08 and R32 in
    ''' their names, the same suffixes used below by the grid-number constants, the data table
    ''' fields and the error constants.
    ''' </summary>
    Friend WithEvents R13cntR18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents R05cntR18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents R06cntR18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents R08cntR18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents R32cntR18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Other1R18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Other2R18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Other3R18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ErrCntR18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents web_KeyNumR18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents web_KindCodeR18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents web_NameCodeR18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents web_FgCodeR18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents web_UnCodeR18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents web_CoCodeR18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents web_ShCodeR18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents web_UkbnR18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents web_hUnCodeR18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents web_sUnCodeR18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents web_ShiroNumberR18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents web_KingNumberR18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dt_AutoNumR18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents chkValuables As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label

#Region "定数"
    Private Const S_PASS As String = "PASSWORD_PLACEHOLDER"
    Private Const WEBDOWN_WIDTH As Integer = 37
    Private Const WEBDOWN_HEIGHT As Integer = 269
    Private Const WEBDOWN_MSG_TITLE As String = "ＡＳＰデータダウンロード"
    Private Const WEBDOWN_MSG_NOUP As String = "イチローデータベースへ取込みが行われていません。"
    '表示グリッドの定数
    Private Const WEBDOWN_GRID_ALL As Integer = 0
    ''' <summary>
    ''' Grid numbers 1 to 10 follow the same order as the table fields m_dtR18 through m_dtE01, so
    ''' grid number n and the nth table field share a suffix. For example, WEBDOWN_GRID_R04 is 4 and
    ''' m_dtR04 is the fourth table field. Zero is reserved for WEBDOWN_GRID_ALL and lies outside
    ''' that range.
    ''' </summary>
    Private Const WEBDOWN_GRID_R18 As Integer = 1
    Private Const WEBDOWN_GRID_R02 As Integer = 2
    Private Const WEBDOWN_GRID_R19 As Integer = 3
    Private Const WEBDOWN_GRID_R04 As Integer = 4
    Private Const WEBDOWN_GRID_R13 As Integer = 5
    Private Const WEBDOWN_GRID_R05 As Integer = 6
    Private Const WEBDOWN_GRID_R06 As Integer = 7
    Private Const WEBDOWN_GRID_R08 As Integer = 8
    Private Const WEBDOWN_GRID_R32 As Integer = 9
    Private Const WEBDOWN_GRID_E01 As Integer = 10

    'エラー状態の定数
    '--通常
    Private Const WEBDOWN_ERR_NONE As Integer = 0
    '--Ｒ１８未登録
    Private Const WEBDOWN_ERR_R18 As Integer = 1
    '--非表示
    Private Const WEBDOWN_ERR_R02 As Integer = 2
    '--Ｒ１９以外未登録
    Private Const WEBDOWN_ERR_R191 As Integer = 4
    '--先優先
    Private Const WEBDOWN_ERR_R192 As Integer = 8
    '--後優先
    Private Const WEBDOWN_ERR_R193 As Integer = 16
    '--自動統合
    Private Const WEBDOWN_ERR_R194 As Integer = 32
    '--ストック
    Private Const WEBDOWN_ERR_R195 As Integer = 64
    '--Ｒ０４未登録
    Private Const WEBDOWN_ERR_R04 As Integer = 128
    '--Ｒ１３未登録
    Private Const WEBDOWN_ERR_R13 As Integer = 256
    '--連絡票番号重複
    Private Const WEBDOWN_ERR_R05 As Integer = 512
    '--備考重複
    Private Const WEBDOWN_ERR_R06 As Integer = 1024
    '--電子連絡票未発行
    Private Const WEBDOWN_ERR_R08 As Integer = 2048
    '--集計項目
    Private Const WEBDOWN_ERR_R32 As Integer = 4096

    '--マニフェストの状態
    Private Const WEBDOWN_MANI_ALL As Integer = 0
    ''' <summary>
    ''' Manifest state codes run from 0 to 7, with WEBDOWN_MANI_ALL at 0. Unlike the error values
    ''' they are consecutive integers and not single bits, so two states cannot be combined with Or
    ''' into one value and must be compared by equality.
    ''' </summary>
    Private Const WEBDOWN_MANI_OWN As Integer = 1
    Private Const WEBDOWN_MANI_OTH As Integer = 2
    Private Const WEBDOWN_MANI_OK As Integer = 3
    Private Const WEBDOWN_MANI_NG As Integer = 4
    Private Const WEBDOWN_MANI_EDI As Integer = 5
    Private Const WEBDOWN_MANI_UP As Integer = 6
    Private Const WEBDOWN_MANI_SEC As Integer = 7

    ''' <summary>
    ''' The two unit codes are the distinct integers 1 and 2, and zero matches neither.
    ''' </summary>
    Private Const WEBDOWN_UNT As Integer = 1
    Private Const WEBDOWN_UNKG As Integer = 2

    Private Const WEBDOWN_PRN_DOWN As Integer = 21
    Private Const WEBDOWN_EVVENO As Integer = 200000153
    Private Const WEBDOWN_JALBEVIK As Integer = 200000065

    '********************************************************************************************
    'プロパティの型指定
    '********************************************************************************************
    Private Const WEBDOWN_TYPE_INT As String = "System.Int32"
    ''' <summary>
    ''' Both strings are full .NET type names in the form that Type.GetType accepts, so they resolve
    ''' to Int32 and String.
    ''' </summary>
    Private Const WEBDOWN_TYPE_STR As String = "System.String"

    '行削除用キー名
    Private Const WEBDOWN_KEY_R18 As String = "dt_AutoNumR18"
    ''' <summary>
    ''' Each value is a column name, and dt_AutoNumR18 and dt_AutoNumR19 are also declared above as
    ''' column fields. A rename of one of those columns and a change to the matching constant must
    ''' be made together so the two stay equal.
    ''' </summary>
    Private Const WEBDOWN_KEY_R02 As String = "dt_AutoNumR02"
    Private Const WEBDOWN_KEY_R19 As String = "dt_AutoNumR19"
    Private Const WEBDOWN_KEY_R04 As String = "dt_AutoNumR04"
    Private Const WEBDOWN_KEY_R13 As String = "dt_AutoNumR13"


    ''' <summary>
    ''' The path is absolute and fixed, and it is not derived from the application's own location,
    ''' so moving the installation means editing this constant.
    ''' </summary>
    Private Const WEBDOWN_EXCEL_FILE As String = "C:\Soft\RALBETO\Dat\Web\temp.xlsx"
    ''' <summary>
    ''' The constant holds a bare file name with no directory, unlike the Excel path above.
    ''' </summary>
    Private Const WEBDOWN_DLL_FILE As String = "DotNetBarcode.dll"

    '参照キー
    Private Const FUNC_KEY As String = "Uriage"
    Private Const S_TABLE As String = "msjwnet"
    '********************************************************************************************
#End Region

#Region "変数"
    ''' <summary>ＷＥＢ処理クラス</summary>
    Protected m_cWeb As Cls_WebData
    Private m_iEvveno As Integer

    '一覧データテーブル（子）
    Private m_dtR18 As dsSanpaiWEB.dtR18DataTable
    ''' <summary>
    ''' There is one strongly typed table per suffix, all of them nested types of dsSanpaiWEB. They
    ''' stay Nothing until assigned, so any code that reads one before it is loaded must check for
    ''' that.
    ''' </summary>
    Private m_dtR02 As dsSanpaiWEB.dtR02DataTable
    Private m_dtR19 As dsSanpaiWEB.dtR19DataTable
    Private m_dtR04 As dsSanpaiWEB.dtR04DataTable
    Private m_dtR13 As dsSanpaiWEB.dtR13DataTable
    Private m_dtR05 As dsSanpaiWEB.dtR05DataTable
    Private m_dtR06 As dsSanpaiWEB.dtR06DataTable
    Private m_dtR08 As dsSanpaiWEB.dtR08DataTable
    Private m_dtR32 As dsSanpaiWEB.dtR32DataTable
    Private m_dtE01 As dsSanpaiWEB.dtE01DataTable

    '--運搬/建設マニフェスト入力画面
    Private m_frmTyoku As frmMani_Tyokou
    ''' <summary>
    ''' Each manifest entry form field holds at most one instance at a time and starts as Nothing.
    ''' Callers must create the form or test for Nothing before showing it.
    ''' </summary>
    Private m_frmTumi As frmMani_Tumikae
    Private m_frmKen As frmMani_Kensetu

    ''' <summary>
    ''' The master form fields follow the same rule: one reference each, Nothing until assigned.
    ''' </summary>
    Private m_frmM01 As frmMaster_M01                       '業者マスタ
    Private m_frmM02 As frmMaster_M02                       '事業場マスタ
    Private m_frmM03 As frmMaster_M03                       '品名マスタ
    Private m_frmM04 As frmMaster_M04                       '荷姿マスタ
    Private m_frmM05 As frmMaster_M05                       '収集先マスタ
    Private m_frmM06 As frmMaster_M06                       '報告先マスタ

    ''' <summary>
    ''' The array is declared without bounds, so it is Nothing until ReDim or assignment. Reading an
    ''' element before that raises a NullReferenceException.
    ''' </summary>
    Private m_sFunc() As String                       '参照関数情報

    'ラベルバティ入力フラグ
    '再チェック確認フラグ
    '9桁項目不一致ワーニング用予約
    '並び順記憶用予約
    '有価証券番号スキャン:フラグ
    '有価証券番号：戻り値保持

    '保留
#End Region

End Class
