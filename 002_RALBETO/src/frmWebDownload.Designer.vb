Partial Class frmWebDownload
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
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
        Me.funcKey = New GrapeCity.Win.Input.FunctionKey()
        Me.dgvManiR18 = New System.Windows.Forms.DataGridView()
        Me.LayoutNoR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KinouNoR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_ManiKbnR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_ManiKbnNameR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MnoR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ManiKbnR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HagreR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MdateR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnpanEndFlgR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SyobunEndFlgR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SaisyuEndFlgR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KakinDayR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TourokuDayR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnpanEndDayR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SaisyuEndDayR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YoyakuEndDayR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SyobunEndKbnR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HedinoR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_HcodeR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_HnameR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HnameR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HynoR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Hadr1R18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Hadr2R18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Hadr3R18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Hadr4R18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HtelR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HfaxR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_JcodeR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_JnameR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JnameR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JynoR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jadr1R18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jadr2R18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jadr3R18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jadr4R18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JtelR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TourokuR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HikiwataR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LkindR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MkindR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SkindR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TkindR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_KindCodeR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_KindNameR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_NameCodeR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_NameNameR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BunNameR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KindNameR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameNameR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnCodeR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_UnCodeR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_UnNameR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KakuCodeR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KakuQuantR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KakuUncdR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FgCodeR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_FgCodeR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_FgNameR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FgNameR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FgQuantR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SJedinoR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_ScodeR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_SnameR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_SJcodeR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_SJnameR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_SlnoR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SJnameR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SJynoR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SJadr1R18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SJadr2R18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SJadr3R18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SJadr4R18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SJtelR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SJfaxR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SJlnoR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SJ2edinoR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SJ2nameR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SJ2ynoR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SJ2adr1R18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SJ2adr2R18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SJ2adr3R18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SJ2adr4R18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SJ2telR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SJ2faxR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SJ2lnoR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShCodeR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_CoCodeR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_CoNameR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_ShCodeR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_ShNameR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShNameR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SagreR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SdateR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LDateR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SquantR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SuncodeR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_sUnCodeR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_sUnNameR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SunpanR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SsyaryouR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShoukokuR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StantoR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShoukokuDayR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SmemoR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YoyakuKengenR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SaisyuKisaiR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TyukanKanriR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SSdateR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SaisyuDayR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SyuseiDayR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeleteFlgR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeleteDayR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastDayR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.R02cntR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.R19cntR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.R04cntR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.R13cntR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.R05cntR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.R06cntR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.R08cntR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.R32cntR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Other1R18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Other2R18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Other3R18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ErrCntR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web_KeyNumR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web_KindCodeR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web_NameCodeR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web_FgCodeR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web_UnCodeR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web_CoCodeR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web_ShCodeR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web_UkbnR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web_hUnCodeR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web_sUnCodeR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web_ShiroNumberR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web_KingNumberR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dt_AutoNumR18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvManiR02 = New System.Windows.Forms.DataGridView()
        Me.LayoutNoR02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KinouNoR02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_YbCodeR02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_YbNameR02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YbCodeR02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YbNameR02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ErrCntR02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web_KeyNumR02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web_MnoR02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web_YbCodeR02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dt_AutoNumR02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvManiR19 = New System.Windows.Forms.DataGridView()
        Me.LayoutNoR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KinouNoR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MnoR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KukanR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TedinoR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_TcodeR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_TnameR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TnameR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TynoR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tadr1R19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tadr2R19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tadr3R19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tadr4R19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TtelR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TfaxR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TlnoR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T2edinoR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T2nameR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T2ynoR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T2adr1R19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T2adr2R19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T2adr3R19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T2adr4R19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T2telR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T2faxR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T2lnoR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UhCodeR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UtantoR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UsyaryouR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UedinoR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnameR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UjnoR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UjkbnR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_TJcodeR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_TJnameR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UjnameR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UJynoR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ujadr1R19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ujadr2R19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ujadr3R19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ujadr4R19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UjtelR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TagreR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TdateR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TtantoR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TsyaryouR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TquantR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TuncodeR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_tUnCodeR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_tUnNameR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TyquantR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TyuncodeR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_yUnCodeR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_yUnNameR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ThtantoR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbikouR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ErrCntR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web_KeyNumR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web_MnoR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web_tUnCodeR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web_yUnCodeR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dt_AutoNumR19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvManiR04 = New System.Windows.Forms.DataGridView()
        Me.LayoutNoR04 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KinouNoR04 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_SScodeR04 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_SSnameR04 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_SSjcodeR04 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_SSjnameR04 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SSnameR04 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SSynoR04 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SSadr1R04 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SSadr2R04 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SSadr3R04 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SSadr4R04 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SStelR04 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ErrCntR04 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web_KeyNumR04 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web_MnoR04 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dt_AutoNumR04 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvManiR13 = New System.Windows.Forms.DataGridView()
        Me.LayoutNoR13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KinouNoR13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_SScodeR13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_SSnameR13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_SSjcodeR13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_SSjnameR13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SSnameR13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SSynoR13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SSadr1R13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SSadr2R13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SSadr3R13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SSadr4R13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SStelR13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SSdateR13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_useSs_snoteR13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.db_ss_snoteR13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ErrCntR13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web_KeyNumR13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web_MnoR13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dt_AutoNumR13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvManiR05 = New System.Windows.Forms.DataGridView()
        Me.LayoutNoR05 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KinouNoR05 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RenNoR05 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RenNumR05 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ErrCntR05 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web_KeyNumR05 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web_MnoR05 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dt_AutoNumR05 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvManiR06 = New System.Windows.Forms.DataGridView()
        Me.LayoutNoR06 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KinouNoR06 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BikouNoR06 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BikouR06 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ErrCntR06 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web_KeyNumR06 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web_MnoR06 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dt_AutoNumR06 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvManiR08 = New System.Windows.Forms.DataGridView()
        Me.LayoutNoR08 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KinouNoR08 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DenshiKbnR08 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mno1R08 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mno2R08 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RenNumR08 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MdateR08 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SdateR08 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HnameR08 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JnameR08 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KindNameR08 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantR08 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnCodeR08 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ErrCntR08 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web_KeyNumR08 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web_MnoR08 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dt_AutoNumR08 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.edtEdiName = New GrapeCity.Win.Input.Edit()
        Me.cmbEdiCode = New GrapeCity.Win.Input.Combo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkValuables = New System.Windows.Forms.CheckBox()
        Me.chkTodate = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.rbnMdate = New System.Windows.Forms.RadioButton()
        Me.rbnMno = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.rbnNumber = New System.Windows.Forms.RadioButton()
        Me.edtMnos = New GrapeCity.Win.Input.Edit()
        Me.btnRadial = New System.Windows.Forms.Button()
        Me.cmbAutoSh = New GrapeCity.Win.Input.Combo()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.btnQuery = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cmbUpdate = New GrapeCity.Win.Input.Combo()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.numMnoe = New GrapeCity.Win.Input.Number()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.numMnos = New GrapeCity.Win.Input.Number()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmbFindItem = New GrapeCity.Win.Input.Combo()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dteMdatee = New GrapeCity.Win.Input.Date()
        Me.dteMdates = New GrapeCity.Win.Input.Date()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numManiCnt = New GrapeCity.Win.Input.Number()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.cmbHcd = New GrapeCity.Win.Input.Combo()
        Me.cmbJcd = New GrapeCity.Win.Input.Combo()
        Me.cmbScd = New GrapeCity.Win.Input.Combo()
        Me.cmbSJcd = New GrapeCity.Win.Input.Combo()
        Me.cmbKind = New GrapeCity.Win.Input.Combo()
        Me.cmbName = New GrapeCity.Win.Input.Combo()
        Me.cmbMani = New GrapeCity.Win.Input.Combo()
        Me.cmbUn = New GrapeCity.Win.Input.Combo()
        Me.cmbFg = New GrapeCity.Win.Input.Combo()
        Me.cmbCo = New GrapeCity.Win.Input.Combo()
        Me.cmbSh = New GrapeCity.Win.Input.Combo()
        Me.cmbSun = New GrapeCity.Win.Input.Combo()
        Me.dgvManiE01 = New System.Windows.Forms.DataGridView()
        Me.LayoutNoE01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KinouNoE01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ErrCodeE01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KeyNumE01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MnoE01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dt_AutoNumE01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmbYb = New GrapeCity.Win.Input.Combo()
        Me.cmbTcd = New GrapeCity.Win.Input.Combo()
        Me.cmbTJcd = New GrapeCity.Win.Input.Combo()
        Me.cmbTun = New GrapeCity.Win.Input.Combo()
        Me.cmbYun = New GrapeCity.Win.Input.Combo()
        Me.cmbSScdR04 = New GrapeCity.Win.Input.Combo()
        Me.cmbSSjcdR04 = New GrapeCity.Win.Input.Combo()
        Me.cmbSSjcdR13 = New GrapeCity.Win.Input.Combo()
        Me.cmbSScdR13 = New GrapeCity.Win.Input.Combo()
        Me.TipMsg = New GrapeCity.Win.Input.BalloonTip()
        Me.cmbName2 = New GrapeCity.Win.Input.Combo()
        Me.dgvManiR32 = New System.Windows.Forms.DataGridView()
        Me.LayoutNoR32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KinouNoR32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RadialCodeR32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RadialNameR32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RadialKbn1R32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RadialKbn2R32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RadialValueR32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RadialUnCodeR32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RadialUnNameR32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemoR32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ErrCntR32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web_KeyNumR32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web_MnoR32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dt_AutoNumR32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnUke = New System.Windows.Forms.Button()
        Me.pgbMani = New System.Windows.Forms.ProgressBar()
        Me.lblProgress = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.btnFind = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        CType(Me.dgvManiR18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvManiR02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvManiR19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvManiR04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvManiR13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvManiR05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvManiR06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvManiR08, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.edtEdiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbEdiCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.edtMnos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAutoSh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbUpdate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMnoe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMnos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFindItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteMdatee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteMdates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numManiCnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbHcd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbJcd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbScd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSJcd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbKind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbMani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbUn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvManiE01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbYb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTcd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTJcd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbYun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSScdR04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSSjcdR04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSSjcdR13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSScdR13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvManiR32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'funcKey
        '
        Me.funcKey.KeySets.Remove("Default")
        Me.funcKey.KeySets.Add(FUNC_KEY, New GrapeCity.Win.Input.KeySet(New GrapeCity.Win.Input.KeyItem() {New GrapeCity.Win.Input.KeyItem(System.Drawing.Color.Empty, 0, True, System.Drawing.Color.Empty, -1, "F1 基　本", "マニフェスト基本情報"), New GrapeCity.Win.Input.KeyItem(System.Drawing.Color.Empty, 1, True, System.Drawing.Color.Empty, -1, "F2 有　害", "マニフェスト有害物質情報"), New GrapeCity.Win.Input.KeyItem(System.Drawing.Color.Empty, 2, True, System.Drawing.Color.Empty, -1, "F3 運　搬", "マニフェスト収集運搬情報"), New GrapeCity.Win.Input.KeyItem(System.Drawing.Color.Empty, 3, True, System.Drawing.Color.Empty, -1, "F4 最終予定", "マニフェスト最終処分事業場（予定）情報"), New GrapeCity.Win.Input.KeyItem(System.Drawing.Color.Empty, 4, True, System.Drawing.Color.Empty, -1, "F5 最終処分", "マニフェスト最終処分終了日・事業場情報"), New GrapeCity.Win.Input.KeyItem(System.Drawing.Color.Empty, 5, True, System.Drawing.Color.Empty, -1, "F6 連絡番号", "マニフェスト連絡番号情報"), New GrapeCity.Win.Input.KeyItem(System.Drawing.Color.Empty, 6, True, System.Drawing.Color.Empty, -1, "F7 備　考", "マニフェスト備考情報"), New GrapeCity.Win.Input.KeyItem(System.Drawing.Color.Empty, 7, True, System.Drawing.Color.Empty, -1, "F8 中間処理", "マニフェスト中間処理産業廃棄物情報"), New GrapeCity.Win.Input.KeyItem(System.Drawing.Color.Empty, 8, True, System.Drawing.Color.Empty, -1, "F9 障　害", "ＪＷＮＥＴ取込み情報のすべてを表示"), New GrapeCity.Win.Input.KeyItem(System.Drawing.Color.Empty, 9, True, System.Drawing.Color.Empty, -1, "F10 表示切替", "ＪＷＮＥＴ取込み情報のすべてを表示"), New GrapeCity.Win.Input.KeyItem(System.Drawing.Color.Empty, 10, True, System.Drawing.Color.Empty, -1, "F11 取込み", "イチローデータベースに取込みます"), New GrapeCity.Win.Input.KeyItem(System.Drawing.Color.Empty, 11, True, System.Drawing.Color.Empty, -1, "F12  閉じる", ""), New GrapeCity.Win.Input.KeyItem(System.Drawing.Color.Empty, -1, True, System.Drawing.Color.Empty, -1, "Home", "Home"), New GrapeCity.Win.Input.KeyItem(System.Drawing.Color.Empty, -1, True, System.Drawing.Color.Empty, -1, "End", "End"), New GrapeCity.Win.Input.KeyItem(System.Drawing.Color.Empty, -1, True, System.Drawing.Color.Empty, -1, "Page Up", "Page Up"), New GrapeCity.Win.Input.KeyItem(System.Drawing.Color.Empty, -1, True, System.Drawing.Color.Empty, -1, "Page Down", "Page Down")}))
        Me.funcKey.StyleSets.Add("XPThemeStyleSet1", New GrapeCity.Win.Input.XPThemeStyleSet(CType(-1, GrapeCity.Win.Input.AlignHorizontal), CType(-1, GrapeCity.Win.Input.AlignVertical), System.Drawing.SystemColors.Control, New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), System.Drawing.SystemColors.ControlText, CType(1, GrapeCity.Win.Input.ImagePosition), 2, CType(New Global.GrapeCity.Win.Input.Margins(1, 1, 1, 1), Global.GrapeCity.Win.Input.Margins), CType(0, GrapeCity.Win.Input.TextEffect), False, New GrapeCity.Win.Input.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Windows.Forms.BorderStyle.Fixed3D))
        Me.funcKey.StyleSets.Add("ActiveFlatStyleSet1", New GrapeCity.Win.Input.ActiveFlatStyleSet(CType(-1, GrapeCity.Win.Input.AlignHorizontal), CType(-1, GrapeCity.Win.Input.AlignVertical), System.Drawing.Color.MidnightBlue, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), System.Drawing.Color.White, CType(1, GrapeCity.Win.Input.ImagePosition), 2, CType(New Global.GrapeCity.Win.Input.Margins(1, 1, 1, 1), Global.GrapeCity.Win.Input.Margins), CType(0, GrapeCity.Win.Input.TextEffect), False))
        Me.funcKey.StyleSets.Add("FlatStyleSet1", New GrapeCity.Win.Input.FlatStyleSet(CType(-1, GrapeCity.Win.Input.AlignHorizontal), CType(-1, GrapeCity.Win.Input.AlignVertical), System.Drawing.Color.MidnightBlue, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), System.Drawing.Color.White, CType(1, GrapeCity.Win.Input.ImagePosition), 2, CType(New Global.GrapeCity.Win.Input.Margins(1, 1, 1, 1), Global.GrapeCity.Win.Input.Margins), CType(0, GrapeCity.Win.Input.TextEffect), False))
        Me.funcKey.ActiveKeySet = FUNC_KEY
        Me.funcKey.ActiveStyleSet = "XPThemeStyleSet1"
        Me.funcKey.ColumnGroups = "2|4|3|3"
        Me.funcKey.ControlBevel = New GrapeCity.Win.Input.Bevel(System.Drawing.SystemColors.Control, -1, 25, -25)
        Me.funcKey.GroupSpacing = 3
        Me.funcKey.Location = New System.Drawing.Point(0, 629)
        Me.funcKey.Margins = New GrapeCity.Win.Input.Margins(7, 2, 2, 2)
        Me.funcKey.Name = "funcKey"
        Me.funcKey.SingleBorderColor = System.Drawing.Color.Black
        Me.funcKey.Size = New System.Drawing.Size(1008, 32)
        Me.funcKey.TabIndex = 5
        '
        'dgvManiR18
        '
        Me.dgvManiR18.AllowUserToAddRows = False
        Me.dgvManiR18.AllowUserToDeleteRows = False
        Me.dgvManiR18.AllowUserToResizeRows = False
        Me.dgvManiR18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvManiR18.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvManiR18.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvManiR18.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvManiR18.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LayoutNoR18, Me.KinouNoR18, Me.db_ManiKbnR18, Me.db_ManiKbnNameR18, Me.MnoR18, Me.ManiKbnR18, Me.HagreR18, Me.MdateR18, Me.UnpanEndFlgR18, Me.SyobunEndFlgR18, Me.SaisyuEndFlgR18, Me.KakinDayR18, Me.TourokuDayR18, Me.UnpanEndDayR18, Me.SaisyuEndDayR18, Me.YoyakuEndDayR18, Me.SyobunEndKbnR18, Me.HedinoR18, Me.db_HcodeR18, Me.db_HnameR18, Me.HnameR18, Me.HynoR18, Me.Hadr1R18, Me.Hadr2R18, Me.Hadr3R18, Me.Hadr4R18, Me.HtelR18, Me.HfaxR18, Me.db_JcodeR18, Me.db_JnameR18, Me.JnameR18, Me.JynoR18, Me.Jadr1R18, Me.Jadr2R18, Me.Jadr3R18, Me.Jadr4R18, Me.JtelR18, Me.TourokuR18, Me.HikiwataR18, Me.LkindR18, Me.MkindR18, Me.SkindR18, Me.TkindR18, Me.db_KindCodeR18, Me.db_KindNameR18, Me.db_NameCodeR18, Me.db_NameNameR18, Me.BunNameR18, Me.KindNameR18, Me.NameNameR18, Me.QuantR18, Me.UnCodeR18, Me.db_UnCodeR18, Me.db_UnNameR18, Me.KakuCodeR18, Me.KakuQuantR18, Me.KakuUncdR18, Me.FgCodeR18, Me.db_FgCodeR18, Me.db_FgNameR18, Me.FgNameR18, Me.FgQuantR18, Me.SJedinoR18, Me.db_ScodeR18, Me.db_SnameR18, Me.db_SJcodeR18, Me.db_SJnameR18, Me.db_SlnoR18, Me.SJnameR18, Me.SJynoR18, Me.SJadr1R18, Me.SJadr2R18, Me.SJadr3R18, Me.SJadr4R18, Me.SJtelR18, Me.SJfaxR18, Me.SJlnoR18, Me.SJ2edinoR18, Me.SJ2nameR18, Me.SJ2ynoR18, Me.SJ2adr1R18, Me.SJ2adr2R18, Me.SJ2adr3R18, Me.SJ2adr4R18, Me.SJ2telR18, Me.SJ2faxR18, Me.SJ2lnoR18, Me.ShCodeR18, Me.db_CoCodeR18, Me.db_CoNameR18, Me.db_ShCodeR18, Me.db_ShNameR18, Me.ShNameR18, Me.SagreR18, Me.SdateR18, Me.LDateR18, Me.SquantR18, Me.SuncodeR18, Me.db_sUnCodeR18, Me.db_sUnNameR18, Me.SunpanR18, Me.SsyaryouR18, Me.ShoukokuR18, Me.StantoR18, Me.ShoukokuDayR18, Me.SmemoR18, Me.YoyakuKengenR18, Me.SaisyuKisaiR18, Me.TyukanKanriR18, Me.SSdateR18, Me.SaisyuDayR18, Me.SyuseiDayR18, Me.DeleteFlgR18, Me.DeleteDayR18, Me.LastDayR18, Me.R02cntR18, Me.R19cntR18, Me.R04cntR18, Me.R13cntR18, Me.R05cntR18, Me.R06cntR18, Me.R08cntR18, Me.R32cntR18, Me.Other1R18, Me.Other2R18, Me.Other3R18, Me.ErrCntR18, Me.web_KeyNumR18, Me.web_KindCodeR18, Me.web_NameCodeR18, Me.web_FgCodeR18, Me.web_UnCodeR18, Me.web_CoCodeR18, Me.web_ShCodeR18, Me.web_UkbnR18, Me.web_hUnCodeR18, Me.web_sUnCodeR18, Me.web_ShiroNumberR18, Me.web_KingNumberR18, Me.dt_AutoNumR18})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvManiR18.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvManiR18.EnableHeadersVisualStyles = False
        Me.dgvManiR18.Location = New System.Drawing.Point(12, 195)
        Me.dgvManiR18.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dgvManiR18.Name = "dgvManiR18"
        Me.dgvManiR18.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvManiR18.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvManiR18.RowTemplate.Height = 23
        Me.dgvManiR18.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvManiR18.Size = New System.Drawing.Size(984, 431)
        Me.dgvManiR18.TabIndex = 4
        '
        'LayoutNoR18
        '
        Me.LayoutNoR18.HeaderText = "レイアウト番号"
        Me.LayoutNoR18.Name = "LayoutNoR18"
        Me.LayoutNoR18.ReadOnly = True
        Me.LayoutNoR18.Visible = False
        Me.LayoutNoR18.Width = 99
        '
        'KinouNoR18
        '
        Me.KinouNoR18.HeaderText = "機能番号"
        Me.KinouNoR18.Name = "KinouNoR18"
        Me.KinouNoR18.ReadOnly = True
        Me.KinouNoR18.Visible = False
        Me.KinouNoR18.Width = 79
        '
        'db_ManiKbnR18
        '
        DataGridViewCellStyle4.Format = "#"
        Me.db_ManiKbnR18.DefaultCellStyle = DataGridViewCellStyle4
        Me.db_ManiKbnR18.HeaderText = "DB_マニ区分"
        Me.db_ManiKbnR18.Name = "db_ManiKbnR18"
        Me.db_ManiKbnR18.ReadOnly = True
        Me.db_ManiKbnR18.Visible = False
        Me.db_ManiKbnR18.Width = 97
        '
        'db_ManiKbnNameR18
        '
        Me.db_ManiKbnNameR18.HeaderText = "DB_マニ区分名"
        Me.db_ManiKbnNameR18.Name = "db_ManiKbnNameR18"
        Me.db_ManiKbnNameR18.ReadOnly = True
        Me.db_ManiKbnNameR18.Width = 109
        '
        'MnoR18
        '
        Me.MnoR18.HeaderText = "マニ番号"
        Me.MnoR18.Name = "MnoR18"
        Me.MnoR18.ReadOnly = True
        '
        'ManiKbnR18
        '
        Me.ManiKbnR18.HeaderText = "マニ区分"
        Me.ManiKbnR18.Name = "ManiKbnR18"
        Me.ManiKbnR18.ReadOnly = True
        Me.ManiKbnR18.Visible = False
        Me.ManiKbnR18.Width = 73
        '
        'HagreR18
        '
        Me.HagreR18.HeaderText = "承認待ちフラグ"
        Me.HagreR18.Name = "HagreR18"
        Me.HagreR18.ReadOnly = True
        Me.HagreR18.Visible = False
        Me.HagreR18.Width = 101
        '
        'MdateR18
        '
        Me.MdateR18.HeaderText = "引渡日"
        Me.MdateR18.Name = "MdateR18"
        Me.MdateR18.ReadOnly = True
        Me.MdateR18.Width = 67
        '
        'UnpanEndFlgR18
        '
        Me.UnpanEndFlgR18.HeaderText = "運搬終了フラグ"
        Me.UnpanEndFlgR18.Name = "UnpanEndFlgR18"
        Me.UnpanEndFlgR18.ReadOnly = True
        Me.UnpanEndFlgR18.Visible = False
        Me.UnpanEndFlgR18.Width = 104
        '
        'SyobunEndFlgR18
        '
        Me.SyobunEndFlgR18.HeaderText = "処分終了フラグ"
        Me.SyobunEndFlgR18.Name = "SyobunEndFlgR18"
        Me.SyobunEndFlgR18.ReadOnly = True
        Me.SyobunEndFlgR18.Visible = False
        Me.SyobunEndFlgR18.Width = 104
        '
        'SaisyuEndFlgR18
        '
        Me.SaisyuEndFlgR18.HeaderText = "最終処分フラグ"
        Me.SaisyuEndFlgR18.Name = "SaisyuEndFlgR18"
        Me.SaisyuEndFlgR18.ReadOnly = True
        Me.SaisyuEndFlgR18.Visible = False
        Me.SaisyuEndFlgR18.Width = 104
        '
        'KakinDayR18
        '
        Me.KakinDayR18.HeaderText = "課金日"
        Me.KakinDayR18.Name = "KakinDayR18"
        Me.KakinDayR18.ReadOnly = True
        Me.KakinDayR18.Visible = False
        Me.KakinDayR18.Width = 67
        '
        'TourokuDayR18
        '
        Me.TourokuDayR18.HeaderText = "登録日"
        Me.TourokuDayR18.Name = "TourokuDayR18"
        Me.TourokuDayR18.ReadOnly = True
        Me.TourokuDayR18.Visible = False
        Me.TourokuDayR18.Width = 67
        '
        'UnpanEndDayR18
        '
        Me.UnpanEndDayR18.HeaderText = "運搬処分期限日"
        Me.UnpanEndDayR18.Name = "UnpanEndDayR18"
        Me.UnpanEndDayR18.ReadOnly = True
        Me.UnpanEndDayR18.Visible = False
        Me.UnpanEndDayR18.Width = 115
        '
        'SaisyuEndDayR18
        '
        Me.SaisyuEndDayR18.HeaderText = "最終期限日"
        Me.SaisyuEndDayR18.Name = "SaisyuEndDayR18"
        Me.SaisyuEndDayR18.ReadOnly = True
        Me.SaisyuEndDayR18.Visible = False
        Me.SaisyuEndDayR18.Width = 91
        '
        'YoyakuEndDayR18
        '
        Me.YoyakuEndDayR18.HeaderText = "予約期限日"
        Me.YoyakuEndDayR18.Name = "YoyakuEndDayR18"
        Me.YoyakuEndDayR18.ReadOnly = True
        Me.YoyakuEndDayR18.Visible = False
        Me.YoyakuEndDayR18.Width = 91
        '
        'SyobunEndKbnR18
        '
        Me.SyobunEndKbnR18.HeaderText = "処分終了区分"
        Me.SyobunEndKbnR18.Name = "SyobunEndKbnR18"
        Me.SyobunEndKbnR18.ReadOnly = True
        Me.SyobunEndKbnR18.Visible = False
        Me.SyobunEndKbnR18.Width = 103
        '
        'HedinoR18
        '
        Me.HedinoR18.HeaderText = "排出者加入者番号"
        Me.HedinoR18.Name = "HedinoR18"
        Me.HedinoR18.ReadOnly = True
        Me.HedinoR18.Width = 127
        '
        'db_HcodeR18
        '
        DataGridViewCellStyle5.Format = "#"
        Me.db_HcodeR18.DefaultCellStyle = DataGridViewCellStyle5
        Me.db_HcodeR18.HeaderText = "DB_排出者コード"
        Me.db_HcodeR18.Name = "db_HcodeR18"
        Me.db_HcodeR18.ReadOnly = True
        Me.db_HcodeR18.Width = 118
        '
        'db_HnameR18
        '
        Me.db_HnameR18.HeaderText = "DB_排出者名"
        Me.db_HnameR18.Name = "db_HnameR18"
        Me.db_HnameR18.ReadOnly = True
        Me.db_HnameR18.Width = 200
        '
        'HnameR18
        '
        Me.HnameR18.HeaderText = "排出者名"
        Me.HnameR18.Name = "HnameR18"
        Me.HnameR18.ReadOnly = True
        Me.HnameR18.Width = 200
        '
        'HynoR18
        '
        Me.HynoR18.HeaderText = "排出者郵便番号"
        Me.HynoR18.Name = "HynoR18"
        Me.HynoR18.ReadOnly = True
        Me.HynoR18.Width = 115
        '
        'Hadr1R18
        '
        Me.Hadr1R18.HeaderText = "排出者所在地１"
        Me.Hadr1R18.Name = "Hadr1R18"
        Me.Hadr1R18.ReadOnly = True
        Me.Hadr1R18.Width = 111
        '
        'Hadr2R18
        '
        Me.Hadr2R18.HeaderText = "排出者所在地２"
        Me.Hadr2R18.Name = "Hadr2R18"
        Me.Hadr2R18.ReadOnly = True
        Me.Hadr2R18.Width = 111
        '
        'Hadr3R18
        '
        Me.Hadr3R18.HeaderText = "排出者所在地３"
        Me.Hadr3R18.Name = "Hadr3R18"
        Me.Hadr3R18.ReadOnly = True
        Me.Hadr3R18.Width = 111
        '
        'Hadr4R18
        '
        Me.Hadr4R18.HeaderText = "排出者所在地４"
        Me.Hadr4R18.Name = "Hadr4R18"
        Me.Hadr4R18.ReadOnly = True
        Me.Hadr4R18.Width = 111
        '
        'HtelR18
        '
        Me.HtelR18.HeaderText = "排出者電話番号"
        Me.HtelR18.Name = "HtelR18"
        Me.HtelR18.ReadOnly = True
        Me.HtelR18.Width = 115
        '
        'HfaxR18
        '
        Me.HfaxR18.HeaderText = "排出者ＦＡＸ番号"
        Me.HfaxR18.Name = "HfaxR18"
        Me.HfaxR18.ReadOnly = True
        Me.HfaxR18.Width = 116
        '
        'db_JcodeR18
        '
        DataGridViewCellStyle6.Format = "#"
        Me.db_JcodeR18.DefaultCellStyle = DataGridViewCellStyle6
        Me.db_JcodeR18.HeaderText = "DB_排出場コード"
        Me.db_JcodeR18.Name = "db_JcodeR18"
        Me.db_JcodeR18.ReadOnly = True
        Me.db_JcodeR18.Width = 118
        '
        'db_JnameR18
        '
        Me.db_JnameR18.HeaderText = "DB_排出場名"
        Me.db_JnameR18.Name = "db_JnameR18"
        Me.db_JnameR18.ReadOnly = True
        Me.db_JnameR18.Width = 200
        '
        'JnameR18
        '
        Me.JnameR18.HeaderText = "排出場名"
        Me.JnameR18.Name = "JnameR18"
        Me.JnameR18.ReadOnly = True
        Me.JnameR18.Width = 200
        '
        'JynoR18
        '
        Me.JynoR18.HeaderText = "排出場郵便番号"
        Me.JynoR18.Name = "JynoR18"
        Me.JynoR18.ReadOnly = True
        Me.JynoR18.Width = 115
        '
        'Jadr1R18
        '
        Me.Jadr1R18.HeaderText = "排出場所在地１"
        Me.Jadr1R18.Name = "Jadr1R18"
        Me.Jadr1R18.ReadOnly = True
        Me.Jadr1R18.Width = 111
        '
        'Jadr2R18
        '
        Me.Jadr2R18.HeaderText = "排出場所在地２"
        Me.Jadr2R18.Name = "Jadr2R18"
        Me.Jadr2R18.ReadOnly = True
        Me.Jadr2R18.Width = 111
        '
        'Jadr3R18
        '
        Me.Jadr3R18.HeaderText = "排出場所在地３"
        Me.Jadr3R18.Name = "Jadr3R18"
        Me.Jadr3R18.ReadOnly = True
        Me.Jadr3R18.Width = 111
        '
        'Jadr4R18
        '
        Me.Jadr4R18.HeaderText = "排出場所在地４"
        Me.Jadr4R18.Name = "Jadr4R18"
        Me.Jadr4R18.ReadOnly = True
        Me.Jadr4R18.Width = 111
        '
        'JtelR18
        '
        Me.JtelR18.HeaderText = "排出場電話番号"
        Me.JtelR18.Name = "JtelR18"
        Me.JtelR18.ReadOnly = True
        Me.JtelR18.Width = 115
        '
        'TourokuR18
        '
        Me.TourokuR18.HeaderText = "排出登録者"
        Me.TourokuR18.Name = "TourokuR18"
        Me.TourokuR18.ReadOnly = True
        Me.TourokuR18.Visible = False
        Me.TourokuR18.Width = 91
        '
        'HikiwataR18
        '
        Me.HikiwataR18.HeaderText = "排出引渡者"
        Me.HikiwataR18.Name = "HikiwataR18"
        Me.HikiwataR18.ReadOnly = True
        Me.HikiwataR18.Visible = False
        Me.HikiwataR18.Width = 91
        '
        'LkindR18
        '
        Me.LkindR18.HeaderText = "廃棄物コード大"
        Me.LkindR18.Name = "LkindR18"
        Me.LkindR18.ReadOnly = True
        Me.LkindR18.Visible = False
        Me.LkindR18.Width = 106
        '
        'MkindR18
        '
        Me.MkindR18.HeaderText = "廃棄物コード中"
        Me.MkindR18.Name = "MkindR18"
        Me.MkindR18.ReadOnly = True
        Me.MkindR18.Visible = False
        Me.MkindR18.Width = 106
        '
        'SkindR18
        '
        Me.SkindR18.HeaderText = "廃棄物コード小"
        Me.SkindR18.Name = "SkindR18"
        Me.SkindR18.ReadOnly = True
        Me.SkindR18.Visible = False
        Me.SkindR18.Width = 106
        '
        'TkindR18
        '
        Me.TkindR18.HeaderText = "廃棄物コード細"
        Me.TkindR18.Name = "TkindR18"
        Me.TkindR18.ReadOnly = True
        Me.TkindR18.Visible = False
        Me.TkindR18.Width = 106
        '
        'db_KindCodeR18
        '
        DataGridViewCellStyle7.Format = "#"
        Me.db_KindCodeR18.DefaultCellStyle = DataGridViewCellStyle7
        Me.db_KindCodeR18.HeaderText = "DB_種類コード"
        Me.db_KindCodeR18.Name = "db_KindCodeR18"
        Me.db_KindCodeR18.ReadOnly = True
        Me.db_KindCodeR18.Width = 106
        '
        'db_KindNameR18
        '
        Me.db_KindNameR18.HeaderText = "DB_種類名"
        Me.db_KindNameR18.Name = "db_KindNameR18"
        Me.db_KindNameR18.ReadOnly = True
        '
        'db_NameCodeR18
        '
        Me.db_NameCodeR18.HeaderText = "DB_名称コード"
        Me.db_NameCodeR18.Name = "db_NameCodeR18"
        Me.db_NameCodeR18.ReadOnly = True
        Me.db_NameCodeR18.Width = 106
        '
        'db_NameNameR18
        '
        Me.db_NameNameR18.HeaderText = "DB_名称名"
        Me.db_NameNameR18.Name = "db_NameNameR18"
        Me.db_NameNameR18.ReadOnly = True
        Me.db_NameNameR18.Width = 150
        '
        'BunNameR18
        '
        Me.BunNameR18.HeaderText = "廃棄物分類名"
        Me.BunNameR18.Name = "BunNameR18"
        Me.BunNameR18.ReadOnly = True
        Me.BunNameR18.Width = 150
        '
        'KindNameR18
        '
        Me.KindNameR18.HeaderText = "廃棄物種類名"
        Me.KindNameR18.Name = "KindNameR18"
        Me.KindNameR18.ReadOnly = True
        Me.KindNameR18.Width = 150
        '
        'NameNameR18
        '
        Me.NameNameR18.HeaderText = "廃棄物名称名"
        Me.NameNameR18.Name = "NameNameR18"
        Me.NameNameR18.ReadOnly = True
        Me.NameNameR18.Width = 150
        '
        'QuantR18
        '
        Me.QuantR18.HeaderText = "廃棄物数量"
        Me.QuantR18.Name = "QuantR18"
        Me.QuantR18.ReadOnly = True
        Me.QuantR18.Width = 91
        '
        'UnCodeR18
        '
        Me.UnCodeR18.HeaderText = "廃棄物単位コード"
        Me.UnCodeR18.Name = "UnCodeR18"
        Me.UnCodeR18.ReadOnly = True
        Me.UnCodeR18.Width = 118
        '
        'db_UnCodeR18
        '
        DataGridViewCellStyle8.Format = "#"
        Me.db_UnCodeR18.DefaultCellStyle = DataGridViewCellStyle8
        Me.db_UnCodeR18.HeaderText = "DB_単位コード"
        Me.db_UnCodeR18.Name = "db_UnCodeR18"
        Me.db_UnCodeR18.ReadOnly = True
        Me.db_UnCodeR18.Visible = False
        Me.db_UnCodeR18.Width = 106
        '
        'db_UnNameR18
        '
        Me.db_UnNameR18.HeaderText = "DB_単位名"
        Me.db_UnNameR18.Name = "db_UnNameR18"
        Me.db_UnNameR18.ReadOnly = True
        Me.db_UnNameR18.Width = 91
        '
        'KakuCodeR18
        '
        Me.KakuCodeR18.HeaderText = "廃棄物確定コード"
        Me.KakuCodeR18.Name = "KakuCodeR18"
        Me.KakuCodeR18.ReadOnly = True
        Me.KakuCodeR18.Width = 118
        '
        'KakuQuantR18
        '
        Me.KakuQuantR18.HeaderText = "廃棄物確定数量"
        Me.KakuQuantR18.Name = "KakuQuantR18"
        Me.KakuQuantR18.ReadOnly = True
        Me.KakuQuantR18.Width = 115
        '
        'KakuUncdR18
        '
        Me.KakuUncdR18.HeaderText = "廃棄物確定単位コード"
        Me.KakuUncdR18.Name = "KakuUncdR18"
        Me.KakuUncdR18.ReadOnly = True
        Me.KakuUncdR18.Width = 142
        '
        'FgCodeR18
        '
        Me.FgCodeR18.HeaderText = "廃棄物荷姿コード"
        Me.FgCodeR18.Name = "FgCodeR18"
        Me.FgCodeR18.ReadOnly = True
        Me.FgCodeR18.Width = 118
        '
        'db_FgCodeR18
        '
        DataGridViewCellStyle9.Format = "#"
        Me.db_FgCodeR18.DefaultCellStyle = DataGridViewCellStyle9
        Me.db_FgCodeR18.HeaderText = "DB_荷姿コード"
        Me.db_FgCodeR18.Name = "db_FgCodeR18"
        Me.db_FgCodeR18.ReadOnly = True
        Me.db_FgCodeR18.Visible = False
        Me.db_FgCodeR18.Width = 106
        '
        'db_FgNameR18
        '
        Me.db_FgNameR18.HeaderText = "DB_荷姿名"
        Me.db_FgNameR18.Name = "db_FgNameR18"
        Me.db_FgNameR18.ReadOnly = True
        Me.db_FgNameR18.Width = 91
        '
        'FgNameR18
        '
        Me.FgNameR18.HeaderText = "廃棄物荷姿名"
        Me.FgNameR18.Name = "FgNameR18"
        Me.FgNameR18.ReadOnly = True
        Me.FgNameR18.Width = 103
        '
        'FgQuantR18
        '
        Me.FgQuantR18.HeaderText = "廃棄物荷姿数量"
        Me.FgQuantR18.Name = "FgQuantR18"
        Me.FgQuantR18.ReadOnly = True
        Me.FgQuantR18.Visible = False
        Me.FgQuantR18.Width = 115
        '
        'SJedinoR18
        '
        Me.SJedinoR18.HeaderText = "処分場加入者番号"
        Me.SJedinoR18.Name = "SJedinoR18"
        Me.SJedinoR18.ReadOnly = True
        Me.SJedinoR18.Width = 127
        '
        'db_ScodeR18
        '
        DataGridViewCellStyle10.Format = "#"
        Me.db_ScodeR18.DefaultCellStyle = DataGridViewCellStyle10
        Me.db_ScodeR18.HeaderText = "DB_処分者コード"
        Me.db_ScodeR18.Name = "db_ScodeR18"
        Me.db_ScodeR18.ReadOnly = True
        Me.db_ScodeR18.Width = 118
        '
        'db_SnameR18
        '
        Me.db_SnameR18.HeaderText = "DB_処分者名"
        Me.db_SnameR18.Name = "db_SnameR18"
        Me.db_SnameR18.ReadOnly = True
        Me.db_SnameR18.Width = 200
        '
        'db_SJcodeR18
        '
        DataGridViewCellStyle11.Format = "#"
        Me.db_SJcodeR18.DefaultCellStyle = DataGridViewCellStyle11
        Me.db_SJcodeR18.HeaderText = "DB_処分場コード"
        Me.db_SJcodeR18.Name = "db_SJcodeR18"
        Me.db_SJcodeR18.ReadOnly = True
        Me.db_SJcodeR18.Width = 118
        '
        'db_SJnameR18
        '
        Me.db_SJnameR18.HeaderText = "DB_処分場名"
        Me.db_SJnameR18.Name = "db_SJnameR18"
        Me.db_SJnameR18.ReadOnly = True
        Me.db_SJnameR18.Width = 200
        '
        'db_SlnoR18
        '
        Me.db_SlnoR18.HeaderText = "DB_処分場許可番号"
        Me.db_SlnoR18.Name = "db_SlnoR18"
        Me.db_SlnoR18.ReadOnly = True
        Me.db_SlnoR18.Width = 139
        '
        'SJnameR18
        '
        Me.SJnameR18.HeaderText = "処分場名"
        Me.SJnameR18.Name = "SJnameR18"
        Me.SJnameR18.ReadOnly = True
        Me.SJnameR18.Width = 200
        '
        'SJynoR18
        '
        Me.SJynoR18.HeaderText = "処分場郵便番号"
        Me.SJynoR18.Name = "SJynoR18"
        Me.SJynoR18.ReadOnly = True
        Me.SJynoR18.Width = 115
        '
        'SJadr1R18
        '
        Me.SJadr1R18.HeaderText = "処分場所在地１"
        Me.SJadr1R18.Name = "SJadr1R18"
        Me.SJadr1R18.ReadOnly = True
        Me.SJadr1R18.Width = 111
        '
        'SJadr2R18
        '
        Me.SJadr2R18.HeaderText = "処分場所在地２"
        Me.SJadr2R18.Name = "SJadr2R18"
        Me.SJadr2R18.ReadOnly = True
        Me.SJadr2R18.Width = 111
        '
        'SJadr3R18
        '
        Me.SJadr3R18.HeaderText = "処分場所在地３"
        Me.SJadr3R18.Name = "SJadr3R18"
        Me.SJadr3R18.ReadOnly = True
        Me.SJadr3R18.Width = 111
        '
        'SJadr4R18
        '
        Me.SJadr4R18.HeaderText = "処分場所在地４"
        Me.SJadr4R18.Name = "SJadr4R18"
        Me.SJadr4R18.ReadOnly = True
        Me.SJadr4R18.Width = 111
        '
        'SJtelR18
        '
        Me.SJtelR18.HeaderText = "処分場電話番号"
        Me.SJtelR18.Name = "SJtelR18"
        Me.SJtelR18.ReadOnly = True
        Me.SJtelR18.Width = 115
        '
        'SJfaxR18
        '
        Me.SJfaxR18.HeaderText = "処分場ＦＡＸ番号"
        Me.SJfaxR18.Name = "SJfaxR18"
        Me.SJfaxR18.ReadOnly = True
        Me.SJfaxR18.Width = 116
        '
        'SJlnoR18
        '
        Me.SJlnoR18.HeaderText = "処分場許可番号"
        Me.SJlnoR18.Name = "SJlnoR18"
        Me.SJlnoR18.ReadOnly = True
        Me.SJlnoR18.Width = 115
        '
        'SJ2edinoR18
        '
        Me.SJ2edinoR18.HeaderText = "再処分場加入者番号"
        Me.SJ2edinoR18.Name = "SJ2edinoR18"
        Me.SJ2edinoR18.ReadOnly = True
        Me.SJ2edinoR18.Visible = False
        Me.SJ2edinoR18.Width = 139
        '
        'SJ2nameR18
        '
        Me.SJ2nameR18.HeaderText = "再処分場名"
        Me.SJ2nameR18.Name = "SJ2nameR18"
        Me.SJ2nameR18.ReadOnly = True
        Me.SJ2nameR18.Visible = False
        Me.SJ2nameR18.Width = 200
        '
        'SJ2ynoR18
        '
        Me.SJ2ynoR18.HeaderText = "再処分場郵便番号"
        Me.SJ2ynoR18.Name = "SJ2ynoR18"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
