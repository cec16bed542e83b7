Partial Class frmWebDownload
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'SJ2ynoR18
        '
        Me.SJ2ynoR18.ReadOnly = True
        Me.SJ2ynoR18.Visible = False
        Me.SJ2ynoR18.Width = 127
        '
        'SJ2adr1R18
        '
        Me.SJ2adr1R18.HeaderText = "再処分場所在地１"
        Me.SJ2adr1R18.Name = "SJ2adr1R18"
        Me.SJ2adr1R18.ReadOnly = True
        Me.SJ2adr1R18.Visible = False
        Me.SJ2adr1R18.Width = 123
        '
        'SJ2adr2R18
        '
        Me.SJ2adr2R18.HeaderText = "再処分場所在地２"
        Me.SJ2adr2R18.Name = "SJ2adr2R18"
        Me.SJ2adr2R18.ReadOnly = True
        Me.SJ2adr2R18.Visible = False
        Me.SJ2adr2R18.Width = 123
        '
        'SJ2adr3R18
        '
        Me.SJ2adr3R18.HeaderText = "再処分場所在地３"
        Me.SJ2adr3R18.Name = "SJ2adr3R18"
        Me.SJ2adr3R18.ReadOnly = True
        Me.SJ2adr3R18.Visible = False
        Me.SJ2adr3R18.Width = 123
        '
        'SJ2adr4R18
        '
        Me.SJ2adr4R18.HeaderText = "再処分場所在地４"
        Me.SJ2adr4R18.Name = "SJ2adr4R18"
        Me.SJ2adr4R18.ReadOnly = True
        Me.SJ2adr4R18.Visible = False
        Me.SJ2adr4R18.Width = 123
        '
        'SJ2telR18
        '
        Me.SJ2telR18.HeaderText = "再処分場電話番号"
        Me.SJ2telR18.Name = "SJ2telR18"
        Me.SJ2telR18.ReadOnly = True
        Me.SJ2telR18.Visible = False
        Me.SJ2telR18.Width = 127
        '
        'SJ2faxR18
        '
        Me.SJ2faxR18.HeaderText = "再処分場ＦＡＸ番号"
        Me.SJ2faxR18.Name = "SJ2faxR18"
        Me.SJ2faxR18.ReadOnly = True
        Me.SJ2faxR18.Visible = False
        Me.SJ2faxR18.Width = 130
        '
        'SJ2lnoR18
        '
        Me.SJ2lnoR18.HeaderText = "再処分場許可番号"
        Me.SJ2lnoR18.Name = "SJ2lnoR18"
        Me.SJ2lnoR18.ReadOnly = True
        Me.SJ2lnoR18.Visible = False
        Me.SJ2lnoR18.Width = 127
        '
        'ShCodeR18
        '
        Me.ShCodeR18.HeaderText = "処分方法コード"
        Me.ShCodeR18.Name = "ShCodeR18"
        Me.ShCodeR18.ReadOnly = True
        Me.ShCodeR18.Width = 106
        '
        'db_CoCodeR18
        '
        DataGridViewCellStyle38.Format = "#"
        Me.db_CoCodeR18.DefaultCellStyle = DataGridViewCellStyle38
        Me.db_CoCodeR18.HeaderText = "DB_処理区分コード"
        Me.db_CoCodeR18.Name = "db_CoCodeR18"
        Me.db_CoCodeR18.ReadOnly = True
        Me.db_CoCodeR18.Visible = False
        Me.db_CoCodeR18.Width = 130
        '
        'db_CoNameR18
        '
        Me.db_CoNameR18.HeaderText = "DB_処理区分名"
        Me.db_CoNameR18.Name = "db_CoNameR18"
        Me.db_CoNameR18.ReadOnly = True
        Me.db_CoNameR18.Width = 115
        '
        'db_ShCodeR18
        '
        DataGridViewCellStyle39.Format = "#"
        Me.db_ShCodeR18.DefaultCellStyle = DataGridViewCellStyle39
        Me.db_ShCodeR18.HeaderText = "DB_処分方法コード"
        Me.db_ShCodeR18.Name = "db_ShCodeR18"
        Me.db_ShCodeR18.ReadOnly = True
        Me.db_ShCodeR18.Visible = False
        Me.db_ShCodeR18.Width = 130
        '
        'db_ShNameR18
        '
        Me.db_ShNameR18.HeaderText = "DB_処分方法名"
        Me.db_ShNameR18.Name = "db_ShNameR18"
        Me.db_ShNameR18.ReadOnly = True
        Me.db_ShNameR18.Width = 115
        '
        'ShNameR18
        '
        Me.ShNameR18.HeaderText = "処分方法名"
        Me.ShNameR18.Name = "ShNameR18"
        Me.ShNameR18.ReadOnly = True
        Me.ShNameR18.Width = 91
        '
        'SagreR18
        '
        Me.SagreR18.HeaderText = "処分承認待ちフラグ"
        Me.SagreR18.Name = "SagreR18"
        Me.SagreR18.ReadOnly = True
        Me.SagreR18.Visible = False
        Me.SagreR18.Width = 125
        '
        'SdateR18
        '
        Me.SdateR18.HeaderText = "処分終了日"
        Me.SdateR18.Name = "SdateR18"
        Me.SdateR18.ReadOnly = True
        Me.SdateR18.Width = 91
        '
        'LDateR18
        '
        Me.LDateR18.HeaderText = "処分受領日"
        Me.LDateR18.Name = "LDateR18"
        Me.LDateR18.ReadOnly = True
        Me.LDateR18.Width = 91
        '
        'SquantR18
        '
        Me.SquantR18.HeaderText = "処分受入量"
        Me.SquantR18.Name = "SquantR18"
        Me.SquantR18.ReadOnly = True
        Me.SquantR18.Width = 91
        '
        'SuncodeR18
        '
        Me.SuncodeR18.HeaderText = "処分受入単位コード"
        Me.SuncodeR18.Name = "SuncodeR18"
        Me.SuncodeR18.ReadOnly = True
        Me.SuncodeR18.Width = 130
        '
        'db_sUnCodeR18
        '
        DataGridViewCellStyle40.Format = "#"
        Me.db_sUnCodeR18.DefaultCellStyle = DataGridViewCellStyle40
        Me.db_sUnCodeR18.HeaderText = "DB_処分受入単位コード"
        Me.db_sUnCodeR18.Name = "db_sUnCodeR18"
        Me.db_sUnCodeR18.ReadOnly = True
        Me.db_sUnCodeR18.Visible = False
        Me.db_sUnCodeR18.Width = 154
        '
        'db_sUnNameR18
        '
        Me.db_sUnNameR18.HeaderText = "DB_処分受入単位名"
        Me.db_sUnNameR18.Name = "db_sUnNameR18"
        Me.db_sUnNameR18.ReadOnly = True
        Me.db_sUnNameR18.Width = 139
        '
        'SunpanR18
        '
        Me.SunpanR18.HeaderText = "処分運搬担当者"
        Me.SunpanR18.Name = "SunpanR18"
        Me.SunpanR18.ReadOnly = True
        Me.SunpanR18.Visible = False
        Me.SunpanR18.Width = 115
        '
        'SsyaryouR18
        '
        Me.SsyaryouR18.HeaderText = "処分車両番号"
        Me.SsyaryouR18.Name = "SsyaryouR18"
        Me.SsyaryouR18.ReadOnly = True
        Me.SsyaryouR18.Visible = False
        Me.SsyaryouR18.Width = 103
        '
        'ShoukokuR18
        '
        Me.ShoukokuR18.HeaderText = "処分報告担当者"
        Me.ShoukokuR18.Name = "ShoukokuR18"
        Me.ShoukokuR18.ReadOnly = True
        Me.ShoukokuR18.Visible = False
        Me.ShoukokuR18.Width = 115
        '
        'StantoR18
        '
        Me.StantoR18.HeaderText = "処分担当者"
        Me.StantoR18.Name = "StantoR18"
        Me.StantoR18.ReadOnly = True
        Me.StantoR18.Visible = False
        Me.StantoR18.Width = 91
        '
        'ShoukokuDayR18
        '
        Me.ShoukokuDayR18.HeaderText = "処分終了報告日"
        Me.ShoukokuDayR18.Name = "ShoukokuDayR18"
        Me.ShoukokuDayR18.ReadOnly = True
        Me.ShoukokuDayR18.Visible = False
        Me.ShoukokuDayR18.Width = 115
        '
        'SmemoR18
        '
        Me.SmemoR18.HeaderText = "処分報告備考"
        Me.SmemoR18.Name = "SmemoR18"
        Me.SmemoR18.ReadOnly = True
        Me.SmemoR18.Visible = False
        Me.SmemoR18.Width = 103
        '
        'YoyakuKengenR18
        '
        Me.YoyakuKengenR18.HeaderText = "予約修正権限コード"
        Me.YoyakuKengenR18.Name = "YoyakuKengenR18"
        Me.YoyakuKengenR18.ReadOnly = True
        Me.YoyakuKengenR18.Visible = False
        Me.YoyakuKengenR18.Width = 130
        '
        'SaisyuKisaiR18
        '
        Me.SaisyuKisaiR18.HeaderText = "最終処分記載フラグ"
        Me.SaisyuKisaiR18.Name = "SaisyuKisaiR18"
        Me.SaisyuKisaiR18.ReadOnly = True
        Me.SaisyuKisaiR18.Visible = False
        Me.SaisyuKisaiR18.Width = 130
        '
        'TyukanKanriR18
        '
        Me.TyukanKanriR18.HeaderText = "中間処理管理フラグ"
        Me.TyukanKanriR18.Name = "TyukanKanriR18"
        Me.TyukanKanriR18.ReadOnly = True
        Me.TyukanKanriR18.Visible = False
        Me.TyukanKanriR18.Width = 130
        '
        'SSdateR18
        '
        Me.SSdateR18.HeaderText = "最終処分終了日"
        Me.SSdateR18.Name = "SSdateR18"
        Me.SSdateR18.ReadOnly = True
        Me.SSdateR18.Width = 115
        '
        'SaisyuDayR18
        '
        Me.SaisyuDayR18.HeaderText = "最終処分終了報告日"
        Me.SaisyuDayR18.Name = "SaisyuDayR18"
        Me.SaisyuDayR18.ReadOnly = True
        Me.SaisyuDayR18.Width = 139
        '
        'SyuseiDayR18
        '
        Me.SyuseiDayR18.HeaderText = "修正日"
        Me.SyuseiDayR18.Name = "SyuseiDayR18"
        Me.SyuseiDayR18.ReadOnly = True
        Me.SyuseiDayR18.Width = 67
        '
        'DeleteFlgR18
        '
        Me.DeleteFlgR18.HeaderText = "取消フラグ"
        Me.DeleteFlgR18.Name = "DeleteFlgR18"
        Me.DeleteFlgR18.ReadOnly = True
        Me.DeleteFlgR18.Width = 80
        '
        'DeleteDayR18
        '
        Me.DeleteDayR18.HeaderText = "取消日"
        Me.DeleteDayR18.Name = "DeleteDayR18"
        Me.DeleteDayR18.ReadOnly = True
        Me.DeleteDayR18.Width = 67
        '
        'LastDayR18
        '
        Me.LastDayR18.HeaderText = "最終更新日"
        Me.LastDayR18.Name = "LastDayR18"
        Me.LastDayR18.ReadOnly = True
        Me.LastDayR18.Width = 91
        '
        'R02cntR18
        '
        Me.R02cntR18.HeaderText = "有害件数"
        Me.R02cntR18.Name = "R02cntR18"
        Me.R02cntR18.ReadOnly = True
        Me.R02cntR18.Visible = False
        Me.R02cntR18.Width = 79
        '
        'R19cntR18
        '
        Me.R19cntR18.HeaderText = "運搬件数"
        Me.R19cntR18.Name = "R19cntR18"
        Me.R19cntR18.ReadOnly = True
        Me.R19cntR18.Visible = False
        Me.R19cntR18.Width = 79
        '
        'R04cntR18
        '
        Me.R04cntR18.HeaderText = "予定最終件数"
        Me.R04cntR18.Name = "R04cntR18"
        Me.R04cntR18.ReadOnly = True
        Me.R04cntR18.Visible = False
        Me.R04cntR18.Width = 103
        '
        'R13cntR18
        '
        Me.R13cntR18.HeaderText = "最終処分件数"
        Me.R13cntR18.Name = "R13cntR18"
        Me.R13cntR18.ReadOnly = True
        Me.R13cntR18.Visible = False
        Me.R13cntR18.Width = 103
        '
        'R05cntR18
        '
        Me.R05cntR18.HeaderText = "連絡件数"
        Me.R05cntR18.Name = "R05cntR18"
        Me.R05cntR18.ReadOnly = True
        Me.R05cntR18.Visible = False
        Me.R05cntR18.Width = 79
        '
        'R06cntR18
        '
        Me.R06cntR18.HeaderText = "備考件数"
        Me.R06cntR18.Name = "R06cntR18"
        Me.R06cntR18.ReadOnly = True
        Me.R06cntR18.Visible = False
        Me.R06cntR18.Width = 79
        '
        'R08cntR18
        '
        Me.R08cntR18.HeaderText = "中間処理件数"
        Me.R08cntR18.Name = "R08cntR18"
        Me.R08cntR18.ReadOnly = True
        Me.R08cntR18.Visible = False
        Me.R08cntR18.Width = 103
        '
        'R32cntR18
        '
        Me.R32cntR18.HeaderText = "放射性物質件数"
        Me.R32cntR18.Name = "R32cntR18"
        Me.R32cntR18.ReadOnly = True
        Me.R32cntR18.Visible = False
        Me.R32cntR18.Width = 120
        '
        'Other1R18
        '
        Me.Other1R18.HeaderText = "その他１"
        Me.Other1R18.Name = "Other1R18"
        Me.Other1R18.ReadOnly = True
        Me.Other1R18.Visible = False
        Me.Other1R18.Width = 80
        '
        'Other2R18
        '
        Me.Other2R18.HeaderText = "確定フラグ"
        Me.Other2R18.Name = "Other2R18"
        Me.Other2R18.ReadOnly = True
        Me.Other2R18.Visible = False
        Me.Other2R18.Width = 80
        '
        'Other3R18
        '
        Me.Other3R18.HeaderText = "その他３"
        Me.Other3R18.Name = "Other3R18"
        Me.Other3R18.ReadOnly = True
        Me.Other3R18.Visible = False
        Me.Other3R18.Width = 80
        '
        'ErrCntR18
        '
        Me.ErrCntR18.HeaderText = "エラー件数"
        Me.ErrCntR18.Name = "ErrCntR18"
        Me.ErrCntR18.ReadOnly = True
        Me.ErrCntR18.Visible = False
        Me.ErrCntR18.Width = 82
        '
        'web_KeyNumR18
        '
        Me.web_KeyNumR18.HeaderText = "WEB_登録番号"
        Me.web_KeyNumR18.Name = "web_KeyNumR18"
        Me.web_KeyNumR18.ReadOnly = True
        Me.web_KeyNumR18.Visible = False
        Me.web_KeyNumR18.Width = 113
        '
        'web_KindCodeR18
        '
        Me.web_KindCodeR18.HeaderText = "WEB_種類"
        Me.web_KindCodeR18.Name = "web_KindCodeR18"
        Me.web_KindCodeR18.ReadOnly = True
        Me.web_KindCodeR18.Visible = False
        Me.web_KindCodeR18.Width = 89
        '
        'web_NameCodeR18
        '
        Me.web_NameCodeR18.HeaderText = "WEB_名称"
        Me.web_NameCodeR18.Name = "web_NameCodeR18"
        Me.web_NameCodeR18.ReadOnly = True
        Me.web_NameCodeR18.Visible = False
        Me.web_NameCodeR18.Width = 89
        '
        'web_FgCodeR18
        '
        Me.web_FgCodeR18.HeaderText = "WEB_荷姿"
        Me.web_FgCodeR18.Name = "web_FgCodeR18"
        Me.web_FgCodeR18.ReadOnly = True
        Me.web_FgCodeR18.Visible = False
        Me.web_FgCodeR18.Width = 89
        '
        'web_UnCodeR18
        '
        Me.web_UnCodeR18.HeaderText = "WEB_単位"
        Me.web_UnCodeR18.Name = "web_UnCodeR18"
        Me.web_UnCodeR18.ReadOnly = True
        Me.web_UnCodeR18.Visible = False
        Me.web_UnCodeR18.Width = 89
        '
        'web_CoCodeR18
        '
        Me.web_CoCodeR18.HeaderText = "WEB_処理区分"
        Me.web_CoCodeR18.Name = "web_CoCodeR18"
        Me.web_CoCodeR18.ReadOnly = True
        Me.web_CoCodeR18.Visible = False
        Me.web_CoCodeR18.Width = 113
        '
        'web_ShCodeR18
        '
        Me.web_ShCodeR18.HeaderText = "WEB_処分方法"
        Me.web_ShCodeR18.Name = "web_ShCodeR18"
        Me.web_ShCodeR18.ReadOnly = True
        Me.web_ShCodeR18.Visible = False
        Me.web_ShCodeR18.Width = 113
        '
        'web_UkbnR18
        '
        Me.web_UkbnR18.HeaderText = "WEB_更新区分"
        Me.web_UkbnR18.Name = "web_UkbnR18"
        Me.web_UkbnR18.ReadOnly = True
        Me.web_UkbnR18.Visible = False
        Me.web_UkbnR18.Width = 113
        '
        'web_hUnCodeR18
        '
        Me.web_hUnCodeR18.HeaderText = "WEB_排出単位"
        Me.web_hUnCodeR18.Name = "web_hUnCodeR18"
        Me.web_hUnCodeR18.ReadOnly = True
        Me.web_hUnCodeR18.Visible = False
        Me.web_hUnCodeR18.Width = 113
        '
        'web_sUnCodeR18
        '
        Me.web_sUnCodeR18.HeaderText = "WEB_処分単位"
        Me.web_sUnCodeR18.Name = "web_sUnCodeR18"
        Me.web_sUnCodeR18.ReadOnly = True
        Me.web_sUnCodeR18.Visible = False
        Me.web_sUnCodeR18.Width = 113
        '
        'web_ShiroNumberR18
        '
        Me.web_ShiroNumberR18.HeaderText = "WEB_シロー番号"
        Me.web_ShiroNumberR18.Name = "web_ShiroNumberR18"
        Me.web_ShiroNumberR18.ReadOnly = True
        Me.web_ShiroNumberR18.Visible = False
        Me.web_ShiroNumberR18.Width = 113
        '
        'web_KingNumberR18
        '
        Me.web_KingNumberR18.HeaderText = "WEB_キング番号"
        Me.web_KingNumberR18.Name = "web_KingNumberR18"
        Me.web_KingNumberR18.ReadOnly = True
        Me.web_KingNumberR18.Visible = False
        Me.web_KingNumberR18.Width = 113
        '
        'dt_AutoNumR18
        '
        Me.dt_AutoNumR18.HeaderText = "DT_登録番号"
        Me.dt_AutoNumR18.Name = "dt_AutoNumR18"
        Me.dt_AutoNumR18.ReadOnly = True
        Me.dt_AutoNumR18.Visible = False
        Me.dt_AutoNumR18.Width = 102
        '
        'dgvManiR02
        '
        Me.dgvManiR02.AllowUserToAddRows = False
        Me.dgvManiR02.AllowUserToDeleteRows = False
        Me.dgvManiR02.AllowUserToResizeRows = False
        Me.dgvManiR02.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvManiR02.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle41.BackColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle41.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvManiR02.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle41
        Me.dgvManiR02.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvManiR02.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LayoutNoR02, Me.KinouNoR02, Me.db_YbCodeR02, Me.db_YbNameR02, Me.YbCodeR02, Me.YbNameR02, Me.ErrCntR02, Me.web_KeyNumR02, Me.web_MnoR02, Me.web_YbCodeR02, Me.dt_AutoNumR02})
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle42.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle42.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle42.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle42.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle42.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvManiR02.DefaultCellStyle = DataGridViewCellStyle42
        Me.dgvManiR02.EnableHeadersVisualStyles = False
        Me.dgvManiR02.Location = New System.Drawing.Point(497, 172)
        Me.dgvManiR02.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dgvManiR02.Name = "dgvManiR02"
        Me.dgvManiR02.ReadOnly = True
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle43.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle43.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle43.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle43.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle43.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvManiR02.RowHeadersDefaultCellStyle = DataGridViewCellStyle43
        Me.dgvManiR02.RowTemplate.Height = 23
        Me.dgvManiR02.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvManiR02.Size = New System.Drawing.Size(30, 30)
        Me.dgvManiR02.TabIndex = 18
        '
        'LayoutNoR02
        '
        Me.LayoutNoR02.HeaderText = "レイアウト番号"
        Me.LayoutNoR02.Name = "LayoutNoR02"
        Me.LayoutNoR02.ReadOnly = True
        Me.LayoutNoR02.Visible = False
        Me.LayoutNoR02.Width = 99
        '
        'KinouNoR02
        '
        Me.KinouNoR02.HeaderText = "機能番号"
        Me.KinouNoR02.Name = "KinouNoR02"
        Me.KinouNoR02.ReadOnly = True
        Me.KinouNoR02.Visible = False
        Me.KinouNoR02.Width = 79
        '
        'db_YbCodeR02
        '
        DataGridViewCellStyle44.Format = "#"
        Me.db_YbCodeR02.DefaultCellStyle = DataGridViewCellStyle44
        Me.db_YbCodeR02.HeaderText = "DB_有害物質コード"
        Me.db_YbCodeR02.Name = "db_YbCodeR02"
        Me.db_YbCodeR02.ReadOnly = True
        Me.db_YbCodeR02.Visible = False
        Me.db_YbCodeR02.Width = 130
        '
        'db_YbNameR02
        '
        Me.db_YbNameR02.HeaderText = "DB_有害物質名"
        Me.db_YbNameR02.Name = "db_YbNameR02"
        Me.db_YbNameR02.ReadOnly = True
        Me.db_YbNameR02.Width = 120
        '
        'YbCodeR02
        '
        Me.YbCodeR02.HeaderText = "有害物質コード"
        Me.YbCodeR02.Name = "YbCodeR02"
        Me.YbCodeR02.ReadOnly = True
        Me.YbCodeR02.Width = 106
        '
        'YbNameR02
        '
        Me.YbNameR02.HeaderText = "有害物質名"
        Me.YbNameR02.Name = "YbNameR02"
        Me.YbNameR02.ReadOnly = True
        Me.YbNameR02.Width = 91
        '
        'ErrCntR02
        '
        Me.ErrCntR02.HeaderText = "エラー件数"
        Me.ErrCntR02.Name = "ErrCntR02"
        Me.ErrCntR02.ReadOnly = True
        Me.ErrCntR02.Visible = False
        Me.ErrCntR02.Width = 82
        '
        'web_KeyNumR02
        '
        Me.web_KeyNumR02.HeaderText = "WEB_登録番号"
        Me.web_KeyNumR02.Name = "web_KeyNumR02"
        Me.web_KeyNumR02.ReadOnly = True
        Me.web_KeyNumR02.Visible = False
        Me.web_KeyNumR02.Width = 113
        '
        'web_MnoR02
        '
        Me.web_MnoR02.HeaderText = "WEB_電子番号"
        Me.web_MnoR02.Name = "web_MnoR02"
        Me.web_MnoR02.ReadOnly = True
        Me.web_MnoR02.Visible = False
        Me.web_MnoR02.Width = 113
        '
        'web_YbCodeR02
        '
        Me.web_YbCodeR02.HeaderText = "WEB_有害物質"
        Me.web_YbCodeR02.Name = "web_YbCodeR02"
        Me.web_YbCodeR02.ReadOnly = True
        Me.web_YbCodeR02.Visible = False
        Me.web_YbCodeR02.Width = 113
        '
        'dt_AutoNumR02
        '
        Me.dt_AutoNumR02.HeaderText = "DT_登録番号"
        Me.dt_AutoNumR02.Name = "dt_AutoNumR02"
        Me.dt_AutoNumR02.ReadOnly = True
        Me.dt_AutoNumR02.Visible = False
        Me.dt_AutoNumR02.Width = 102
        '
        'dgvManiR19
        '
        Me.dgvManiR19.AllowUserToAddRows = False
        Me.dgvManiR19.AllowUserToDeleteRows = False
        Me.dgvManiR19.AllowUserToResizeRows = False
        Me.dgvManiR19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvManiR19.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle45.BackColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle45.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle45.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle45.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle45.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvManiR19.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle45
        Me.dgvManiR19.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvManiR19.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LayoutNoR19, Me.KinouNoR19, Me.MnoR19, Me.KukanR19, Me.TedinoR19, Me.db_TcodeR19, Me.db_TnameR19, Me.TnameR19, Me.TynoR19, Me.Tadr1R19, Me.Tadr2R19, Me.Tadr3R19, Me.Tadr4R19, Me.TtelR19, Me.TfaxR19, Me.TlnoR19, Me.T2edinoR19, Me.T2nameR19, Me.T2ynoR19, Me.T2adr1R19, Me.T2adr2R19, Me.T2adr3R19, Me.T2adr4R19, Me.T2telR19, Me.T2faxR19, Me.T2lnoR19, Me.UhCodeR19, Me.UtantoR19, Me.UsyaryouR19, Me.UedinoR19, Me.UnameR19, Me.UjnoR19, Me.UjkbnR19, Me.db_TJcodeR19, Me.db_TJnameR19, Me.UjnameR19, Me.UJynoR19, Me.Ujadr1R19, Me.Ujadr2R19, Me.Ujadr3R19, Me.Ujadr4R19, Me.UjtelR19, Me.TagreR19, Me.TdateR19, Me.TtantoR19, Me.TsyaryouR19, Me.TquantR19, Me.TuncodeR19, Me.db_tUnCodeR19, Me.db_tUnNameR19, Me.TyquantR19, Me.TyuncodeR19, Me.db_yUnCodeR19, Me.db_yUnNameR19, Me.ThtantoR19, Me.TbikouR19, Me.ErrCntR19, Me.web_KeyNumR19, Me.web_MnoR19, Me.web_tUnCodeR19, Me.web_yUnCodeR19, Me.dt_AutoNumR19})
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle46.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle46.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle46.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle46.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle46.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvManiR19.DefaultCellStyle = DataGridViewCellStyle46
        Me.dgvManiR19.EnableHeadersVisualStyles = False
        Me.dgvManiR19.Location = New System.Drawing.Point(530, 172)
        Me.dgvManiR19.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dgvManiR19.Name = "dgvManiR19"
        Me.dgvManiR19.ReadOnly = True
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle47.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle47.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle47.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle47.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle47.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvManiR19.RowHeadersDefaultCellStyle = DataGridViewCellStyle47
        Me.dgvManiR19.RowTemplate.Height = 23
        Me.dgvManiR19.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvManiR19.Size = New System.Drawing.Size(30, 30)
        Me.dgvManiR19.TabIndex = 19
        '
        'LayoutNoR19
        '
        Me.LayoutNoR19.HeaderText = "レイアウト番号"
        Me.LayoutNoR19.Name = "LayoutNoR19"
        Me.LayoutNoR19.ReadOnly = True
        Me.LayoutNoR19.Visible = False
        Me.LayoutNoR19.Width = 99
        '
        'KinouNoR19
        '
        Me.KinouNoR19.HeaderText = "機能番号"
        Me.KinouNoR19.Name = "KinouNoR19"
        Me.KinouNoR19.ReadOnly = True
        Me.KinouNoR19.Visible = False
        Me.KinouNoR19.Width = 79
        '
        'MnoR19
        '
        Me.MnoR19.HeaderText = "マニ番号"
        Me.MnoR19.Name = "MnoR19"
        Me.MnoR19.ReadOnly = True
        Me.MnoR19.Width = 73
        '
        'KukanR19
        '
        Me.KukanR19.HeaderText = "区間番号"
        Me.KukanR19.Name = "KukanR19"
        Me.KukanR19.ReadOnly = True
        Me.KukanR19.Width = 79
        '
        'TedinoR19
        '
        Me.TedinoR19.HeaderText = "運搬者加入者番号"
        Me.TedinoR19.Name = "TedinoR19"
        Me.TedinoR19.ReadOnly = True
        Me.TedinoR19.Width = 127
        '
        'db_TcodeR19
        '
        DataGridViewCellStyle48.Format = "#"
        Me.db_TcodeR19.DefaultCellStyle = DataGridViewCellStyle48
        Me.db_TcodeR19.HeaderText = "DB_運搬コード"
        Me.db_TcodeR19.Name = "db_TcodeR19"
        Me.db_TcodeR19.ReadOnly = True
        Me.db_TcodeR19.Width = 106
        '
        'db_TnameR19
        '
        Me.db_TnameR19.HeaderText = "DB_運搬者名"
        Me.db_TnameR19.Name = "db_TnameR19"
        Me.db_TnameR19.ReadOnly = True
        Me.db_TnameR19.Width = 103
        '
        'TnameR19
        '
        Me.TnameR19.HeaderText = "運搬者名"
        Me.TnameR19.Name = "TnameR19"
        Me.TnameR19.ReadOnly = True
        Me.TnameR19.Width = 200
        '
        'TynoR19
        '
        Me.TynoR19.HeaderText = "運搬者郵便番号"
        Me.TynoR19.Name = "TynoR19"
        Me.TynoR19.ReadOnly = True
        Me.TynoR19.Width = 115
        '
        'Tadr1R19
        '
        Me.Tadr1R19.HeaderText = "運搬者所在地１"
        Me.Tadr1R19.Name = "Tadr1R19"
        Me.Tadr1R19.ReadOnly = True
        Me.Tadr1R19.Width = 111
        '
        'Tadr2R19
        '
        Me.Tadr2R19.HeaderText = "運搬者所在地２"
        Me.Tadr2R19.Name = "Tadr2R19"
        Me.Tadr2R19.ReadOnly = True
        Me.Tadr2R19.Width = 111
        '
        'Tadr3R19
        '
        Me.Tadr3R19.HeaderText = "運搬者所在地３"
        Me.Tadr3R19.Name = "Tadr3R19"
        Me.Tadr3R19.ReadOnly = True
        Me.Tadr3R19.Width = 111
        '
        'Tadr4R19
        '
        Me.Tadr4R19.HeaderText = "運搬者所在地４"
        Me.Tadr4R19.Name = "Tadr4R19"
        Me.Tadr4R19.ReadOnly = True
        Me.Tadr4R19.Width = 111
        '
        'TtelR19
        '
        Me.TtelR19.HeaderText = "運搬者電話番号"
        Me.TtelR19.Name = "TtelR19"
        Me.TtelR19.ReadOnly = True
        Me.TtelR19.Width = 115
        '
        'TfaxR19
        '
        Me.TfaxR19.HeaderText = "運搬者ＦＡＸ番号"
        Me.TfaxR19.Name = "TfaxR19"
        Me.TfaxR19.ReadOnly = True
        Me.TfaxR19.Width = 116
        '
        'TlnoR19
        '
        Me.TlnoR19.HeaderText = "運搬者許可番号"
        Me.TlnoR19.Name = "TlnoR19"
        Me.TlnoR19.ReadOnly = True
        Me.TlnoR19.Width = 115
        '
        'T2edinoR19
        '
        Me.T2edinoR19.HeaderText = "再運搬者加入者番号"
        Me.T2edinoR19.Name = "T2edinoR19"
        Me.T2edinoR19.ReadOnly = True
        Me.T2edinoR19.Visible = False
        Me.T2edinoR19.Width = 139
        '
        'T2nameR19
        '
        Me.T2nameR19.HeaderText = "再運搬者名"
        Me.T2nameR19.Name = "T2nameR19"
        Me.T2nameR19.ReadOnly = True
        Me.T2nameR19.Visible = False
        Me.T2nameR19.Width = 200
        '
        'T2ynoR19
        '
        Me.T2ynoR19.HeaderText = "再運搬者郵便番号"
        Me.T2ynoR19.Name = "T2ynoR19"
        Me.T2ynoR19.ReadOnly = True
        Me.T2ynoR19.Visible = False
        Me.T2ynoR19.Width = 127
        '
        'T2adr1R19
        '
        Me.T2adr1R19.HeaderText = "再運搬車所在地１"
        Me.T2adr1R19.Name = "T2adr1R19"
        Me.T2adr1R19.ReadOnly = True
        Me.T2adr1R19.Visible = False
        Me.T2adr1R19.Width = 123
        '
        'T2adr2R19
        '
        Me.T2adr2R19.HeaderText = "再運搬車所在地２"
        Me.T2adr2R19.Name = "T2adr2R19"
        Me.T2adr2R19.ReadOnly = True
        Me.T2adr2R19.Visible = False
        Me.T2adr2R19.Width = 123
        '
        'T2adr3R19
        '
        Me.T2adr3R19.HeaderText = "再運搬車所在地３"
        Me.T2adr3R19.Name = "T2adr3R19"
        Me.T2adr3R19.ReadOnly = True
        Me.T2adr3R19.Visible = False
        Me.T2adr3R19.Width = 123
        '
        'T2adr4R19
        '
        Me.T2adr4R19.HeaderText = "再運搬車所在地４"
        Me.T2adr4R19.Name = "T2adr4R19"
        Me.T2adr4R19.ReadOnly = True
        Me.T2adr4R19.Visible = False
        Me.T2adr4R19.Width = 123
        '
        'T2telR19
        '
        Me.T2telR19.HeaderText = "再運搬者電話番号"
        Me.T2telR19.Name = "T2telR19"
        Me.T2telR19.ReadOnly = True
        Me.T2telR19.Visible = False
        Me.T2telR19.Width = 127
        '
        'T2faxR19
        '
        Me.T2faxR19.HeaderText = "再運搬者ＦＡＸ番号"
        Me.T2faxR19.Name = "T2faxR19"
        Me.T2faxR19.ReadOnly = True
        Me.T2faxR19.Visible = False
        Me.T2faxR19.Width = 130
        '
        'T2lnoR19
        '
        Me.T2lnoR19.HeaderText = "再運搬者許可番号"
        Me.T2lnoR19.Name = "T2lnoR19"
        Me.T2lnoR19.ReadOnly = True
        Me.T2lnoR19.Visible = False
        Me.T2lnoR19.Width = 127
        '
        'UhCodeR19
        '
        Me.UhCodeR19.HeaderText = "運搬方法コード"
        Me.UhCodeR19.Name = "UhCodeR19"
        Me.UhCodeR19.ReadOnly = True
        Me.UhCodeR19.Visible = False
        Me.UhCodeR19.Width = 106
        '
        'UtantoR19
        '
        Me.UtantoR19.HeaderText = "運搬担当者"
        Me.UtantoR19.Name = "UtantoR19"
        Me.UtantoR19.ReadOnly = True
        Me.UtantoR19.Visible = False
        Me.UtantoR19.Width = 91
        '
        'UsyaryouR19
        '
        Me.UsyaryouR19.HeaderText = "運搬車両番号"
        Me.UsyaryouR19.Name = "UsyaryouR19"
        Me.UsyaryouR19.ReadOnly = True
        Me.UsyaryouR19.Visible = False
        Me.UsyaryouR19.Width = 103
        '
        'UedinoR19
        '
        Me.UedinoR19.HeaderText = "運搬先加入者番号"
        Me.UedinoR19.Name = "UedinoR19"
        Me.UedinoR19.ReadOnly = True
        Me.UedinoR19.Visible = False
        Me.UedinoR19.Width = 127
        '
        'UnameR19
        '
        Me.UnameR19.HeaderText = "運搬先加入者名"
        Me.UnameR19.Name = "UnameR19"
        Me.UnameR19.ReadOnly = True
        Me.UnameR19.Visible = False
        Me.UnameR19.Width = 115
        '
        'UjnoR19
        '
        Me.UjnoR19.HeaderText = "運搬先事業者番号"
        Me.UjnoR19.Name = "UjnoR19"
        Me.UjnoR19.ReadOnly = True
        Me.UjnoR19.Visible = False
        Me.UjnoR19.Width = 127
        '
        'UjkbnR19
        '
        Me.UjkbnR19.HeaderText = "運搬先事業場区分"
        Me.UjkbnR19.Name = "UjkbnR19"
        Me.UjkbnR19.ReadOnly = True
        Me.UjkbnR19.Width = 127
        '
        'db_TJcodeR19
        '
        DataGridViewCellStyle49.Format = "#"
        Me.db_TJcodeR19.DefaultCellStyle = DataGridViewCellStyle49
        Me.db_TJcodeR19.HeaderText = "DB_積替コード"
        Me.db_TJcodeR19.Name = "db_TJcodeR19"
        Me.db_TJcodeR19.ReadOnly = True
        Me.db_TJcodeR19.Width = 106
        '
        'db_TJnameR19
        '
        Me.db_TJnameR19.HeaderText = "DB_積替場名"
        Me.db_TJnameR19.Name = "db_TJnameR19"
        Me.db_TJnameR19.ReadOnly = True
        Me.db_TJnameR19.Width = 103
        '
        'UjnameR19
        '
        Me.UjnameR19.HeaderText = "運搬先事業場名"
        Me.UjnameR19.Name = "UjnameR19"
        Me.UjnameR19.ReadOnly = True
        Me.UjnameR19.Width = 200
        '
        'UJynoR19
        '
        Me.UJynoR19.HeaderText = "運搬先郵便番号"
        Me.UJynoR19.Name = "UJynoR19"
        Me.UJynoR19.ReadOnly = True
        Me.UJynoR19.Width = 115
        '
        'Ujadr1R19
        '
        Me.Ujadr1R19.HeaderText = "運搬先所在地１"
        Me.Ujadr1R19.Name = "Ujadr1R19"
        Me.Ujadr1R19.ReadOnly = True
        Me.Ujadr1R19.Width = 111
        '
        'Ujadr2R19
        '
        Me.Ujadr2R19.HeaderText = "運搬先所在地２"
        Me.Ujadr2R19.Name = "Ujadr2R19"
        Me.Ujadr2R19.ReadOnly = True
        Me.Ujadr2R19.Width = 111
        '
        'Ujadr3R19
        '
        Me.Ujadr3R19.HeaderText = "運搬先所在地３"
        Me.Ujadr3R19.Name = "Ujadr3R19"
        Me.Ujadr3R19.ReadOnly = True
        Me.Ujadr3R19.Width = 111
        '
        'Ujadr4R19
        '
        Me.Ujadr4R19.HeaderText = "運搬先所在地４"
        Me.Ujadr4R19.Name = "Ujadr4R19"
        Me.Ujadr4R19.ReadOnly = True
        Me.Ujadr4R19.Width = 111
        '
        'UjtelR19
        '
        Me.UjtelR19.HeaderText = "運搬先電話番号"
        Me.UjtelR19.Name = "UjtelR19"
        Me.UjtelR19.ReadOnly = True
        Me.UjtelR19.Width = 115
        '
        'TagreR19
        '
        Me.TagreR19.HeaderText = "運搬承認待ちフラグ"
        Me.TagreR19.Name = "TagreR19"
        Me.TagreR19.ReadOnly = True
        Me.TagreR19.Visible = False
        Me.TagreR19.Width = 125
        '
        'TdateR19
        '
        Me.TdateR19.HeaderText = "運搬終了日"
        Me.TdateR19.Name = "TdateR19"
        Me.TdateR19.ReadOnly = True
        Me.TdateR19.Width = 91
        '
        'TtantoR19
        '
        Me.TtantoR19.HeaderText = "運搬報告記載者"
        Me.TtantoR19.Name = "TtantoR19"
        Me.TtantoR19.ReadOnly = True
        Me.TtantoR19.Visible = False
        Me.TtantoR19.Width = 115
        '
        'TsyaryouR19
        '
        Me.TsyaryouR19.HeaderText = "運搬報告記載車"
        Me.TsyaryouR19.Name = "TsyaryouR19"
        Me.TsyaryouR19.ReadOnly = True
        Me.TsyaryouR19.Visible = False
        Me.TsyaryouR19.Width = 115
        '
        'TquantR19
        '
        Me.TquantR19.HeaderText = "運搬量"
        Me.TquantR19.Name = "TquantR19"
        Me.TquantR19.ReadOnly = True
        Me.TquantR19.Width = 67
        '
        'TuncodeR19
        '
        Me.TuncodeR19.HeaderText = "運搬量単位コード"
        Me.TuncodeR19.Name = "TuncodeR19"
        Me.TuncodeR19.ReadOnly = True
        Me.TuncodeR19.Width = 118
        '
        'db_tUnCodeR19
        '
        DataGridViewCellStyle50.Format = "#"
        Me.db_tUnCodeR19.DefaultCellStyle = DataGridViewCellStyle50
        Me.db_tUnCodeR19.HeaderText = "DB_運搬単位コード"
        Me.db_tUnCodeR19.Name = "db_tUnCodeR19"
        Me.db_tUnCodeR19.ReadOnly = True
        Me.db_tUnCodeR19.Width = 130
        '
        'db_tUnNameR19
        '
        Me.db_tUnNameR19.HeaderText = "DB_運搬単位名"
        Me.db_tUnNameR19.Name = "db_tUnNameR19"
        Me.db_tUnNameR19.ReadOnly = True
        Me.db_tUnNameR19.Width = 115
        '
        'TyquantR19
        '
        Me.TyquantR19.HeaderText = "運搬報告有価量"
        Me.TyquantR19.Name = "TyquantR19"
        Me.TyquantR19.ReadOnly = True
        Me.TyquantR19.Width = 115
        '
        'TyuncodeR19
        '
        Me.TyuncodeR19.HeaderText = "運搬報告有価単位コード"
        Me.TyuncodeR19.Name = "TyuncodeR19"
        Me.TyuncodeR19.ReadOnly = True
        Me.TyuncodeR19.Width = 154
        '
        'db_yUnCodeR19
        '
        DataGridViewCellStyle51.Format = "#"
        Me.db_yUnCodeR19.DefaultCellStyle = DataGridViewCellStyle51
        Me.db_yUnCodeR19.HeaderText = "DB_有価単位コード"
        Me.db_yUnCodeR19.Name = "db_yUnCodeR19"
        Me.db_yUnCodeR19.ReadOnly = True
        Me.db_yUnCodeR19.Width = 130
        '
        'db_yUnNameR19
        '
        Me.db_yUnNameR19.HeaderText = "DB_有価単位名"
        Me.db_yUnNameR19.Name = "db_yUnNameR19"
        Me.db_yUnNameR19.ReadOnly = True
        Me.db_yUnNameR19.Width = 115
        '
        'ThtantoR19
        '
        Me.ThtantoR19.HeaderText = "運搬報告担当者"
        Me.ThtantoR19.Name = "ThtantoR19"
        Me.ThtantoR19.ReadOnly = True
        Me.ThtantoR19.Visible = False
        Me.ThtantoR19.Width = 115
        '
        'TbikouR19
        '
        Me.TbikouR19.HeaderText = "運搬報告備考"
        Me.TbikouR19.Name = "TbikouR19"
        Me.TbikouR19.ReadOnly = True
        Me.TbikouR19.Visible = False
        Me.TbikouR19.Width = 103
        '
        'ErrCntR19
        '
        Me.ErrCntR19.HeaderText = "エラー件数"
        Me.ErrCntR19.Name = "ErrCntR19"
        Me.ErrCntR19.ReadOnly = True
        Me.ErrCntR19.Visible = False
        Me.ErrCntR19.Width = 82
        '
        'web_KeyNumR19
        '
        Me.web_KeyNumR19.HeaderText = "WEB_登録番号"
        Me.web_KeyNumR19.Name = "web_KeyNumR19"
        Me.web_KeyNumR19.ReadOnly = True
        Me.web_KeyNumR19.Visible = False
        Me.web_KeyNumR19.Width = 113
        '
        'web_MnoR19
        '
        Me.web_MnoR19.HeaderText = "WEB_電子番号"
        Me.web_MnoR19.Name = "web_MnoR19"
        Me.web_MnoR19.ReadOnly = True
        Me.web_MnoR19.Visible = False
        Me.web_MnoR19.Width = 113
        '
        'web_tUnCodeR19
        '
        Me.web_tUnCodeR19.HeaderText = "WEB_運搬単位"
        Me.web_tUnCodeR19.Name = "web_tUnCodeR19"
        Me.web_tUnCodeR19.ReadOnly = True
        Me.web_tUnCodeR19.Visible = False
        Me.web_tUnCodeR19.Width = 113
        '
        'web_yUnCodeR19
        '
        Me.web_yUnCodeR19.HeaderText = "WEB_有価単位"
        Me.web_yUnCodeR19.Name = "web_yUnCodeR19"
        Me.web_yUnCodeR19.ReadOnly = True
        Me.web_yUnCodeR19.Visible = False
        Me.web_yUnCodeR19.Width = 113
        '
        'dt_AutoNumR19
        '
        Me.dt_AutoNumR19.HeaderText = "DT_登録番号"
        Me.dt_AutoNumR19.Name = "dt_AutoNumR19"
        Me.dt_AutoNumR19.ReadOnly = True
        Me.dt_AutoNumR19.Visible = False
        Me.dt_AutoNumR19.Width = 102
        '
        'dgvManiR04
        '
        Me.dgvManiR04.AllowUserToAddRows = False
        Me.dgvManiR04.AllowUserToDeleteRows = False
        Me.dgvManiR04.AllowUserToResizeRows = False
        Me.dgvManiR04.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvManiR04.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle52.BackColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle52.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle52.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle52.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle52.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvManiR04.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle52
        Me.dgvManiR04.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvManiR04.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LayoutNoR04, Me.KinouNoR04, Me.db_SScodeR04, Me.db_SSnameR04, Me.db_SSjcodeR04, Me.db_SSjnameR04, Me.SSnameR04, Me.SSynoR04, Me.SSadr1R04, Me.SSadr2R04, Me.SSadr3R04, Me.SSadr4R04, Me.SStelR04, Me.ErrCntR04, Me.web_KeyNumR04, Me.web_MnoR04, Me.dt_AutoNumR04})
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle53.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle53.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle53.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle53.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle53.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvManiR04.DefaultCellStyle = DataGridViewCellStyle53
        Me.dgvManiR04.EnableHeadersVisualStyles = False
        Me.dgvManiR04.Location = New System.Drawing.Point(563, 172)
        Me.dgvManiR04.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dgvManiR04.Name = "dgvManiR04"
        Me.dgvManiR04.ReadOnly = True
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle54.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle54.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle54.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle54.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle54.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvManiR04.RowHeadersDefaultCellStyle = DataGridViewCellStyle54
        Me.dgvManiR04.RowTemplate.Height = 23
        Me.dgvManiR04.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvManiR04.Size = New System.Drawing.Size(30, 30)
        Me.dgvManiR04.TabIndex = 20
        '
        'LayoutNoR04
        '
        Me.LayoutNoR04.HeaderText = "レイアウト番号"
        Me.LayoutNoR04.Name = "LayoutNoR04"
        Me.LayoutNoR04.ReadOnly = True
        Me.LayoutNoR04.Visible = False
        Me.LayoutNoR04.Width = 99
        '
        'KinouNoR04
        '
        Me.KinouNoR04.HeaderText = "機能番号"
        Me.KinouNoR04.Name = "KinouNoR04"
        Me.KinouNoR04.ReadOnly = True
        Me.KinouNoR04.Visible = False
        Me.KinouNoR04.Width = 79
        '
        'db_SScodeR04
        '
        DataGridViewCellStyle55.Format = "#"
        Me.db_SScodeR04.DefaultCellStyle = DataGridViewCellStyle55
        Me.db_SScodeR04.HeaderText = "DB_最終者コード"
        Me.db_SScodeR04.Name = "db_SScodeR04"
        Me.db_SScodeR04.ReadOnly = True
        Me.db_SScodeR04.Width = 118
        '
        'db_SSnameR04
        '
        Me.db_SSnameR04.HeaderText = "DB_最終者名"
        Me.db_SSnameR04.Name = "db_SSnameR04"
        Me.db_SSnameR04.ReadOnly = True
        Me.db_SSnameR04.Width = 200
        '
        'db_SSjcodeR04
        '
        DataGridViewCellStyle56.Format = "#"
        Me.db_SSjcodeR04.DefaultCellStyle = DataGridViewCellStyle56
        Me.db_SSjcodeR04.HeaderText = "DB_最終場コード"
        Me.db_SSjcodeR04.Name = "db_SSjcodeR04"
        Me.db_SSjcodeR04.ReadOnly = True
        Me.db_SSjcodeR04.Width = 118
        '
        'db_SSjnameR04
        '
        Me.db_SSjnameR04.HeaderText = "DB_最終場名"
        Me.db_SSjnameR04.Name = "db_SSjnameR04"
        Me.db_SSjnameR04.ReadOnly = True
        Me.db_SSjnameR04.Width = 200
        '
        'SSnameR04
        '
        Me.SSnameR04.HeaderText = "最終場名"
        Me.SSnameR04.Name = "SSnameR04"
        Me.SSnameR04.ReadOnly = True
        Me.SSnameR04.Width = 200
        '
        'SSynoR04
        '
        Me.SSynoR04.HeaderText = "最終場郵便番号"
        Me.SSynoR04.Name = "SSynoR04"
        Me.SSynoR04.ReadOnly = True
        Me.SSynoR04.Width = 115
        '
        'SSadr1R04
        '
        Me.SSadr1R04.HeaderText = "最終場所在地１"
        Me.SSadr1R04.Name = "SSadr1R04"
        Me.SSadr1R04.ReadOnly = True
        Me.SSadr1R04.Width = 111
        '
        'SSadr2R04
        '
        Me.SSadr2R04.HeaderText = "最終場所在地２"
        Me.SSadr2R04.Name = "SSadr2R04"
        Me.SSadr2R04.ReadOnly = True
        Me.SSadr2R04.Width = 111
        '
        'SSadr3R04
        '
        Me.SSadr3R04.HeaderText = "最終場所在地３"
        Me.SSadr3R04.Name = "SSadr3R04"
        Me.SSadr3R04.ReadOnly = True
        Me.SSadr3R04.Width = 111
        '
        'SSadr4R04
        '
        Me.SSadr4R04.HeaderText = "最終場所在地４"
        Me.SSadr4R04.Name = "SSadr4R04"
        Me.SSadr4R04.ReadOnly = True
        Me.SSadr4R04.Width = 111
        '
        'SStelR04
        '
        Me.SStelR04.HeaderText = "最終場電話番号"
        Me.SStelR04.Name = "SStelR04"
        Me.SStelR04.ReadOnly = True
        Me.SStelR04.Width = 115
        '
        'ErrCntR04
        '
        Me.ErrCntR04.HeaderText = "エラー件数"
        Me.ErrCntR04.Name = "ErrCntR04"
        Me.ErrCntR04.ReadOnly = True
        Me.ErrCntR04.Visible = False
        Me.ErrCntR04.Width = 82
        '
        'web_KeyNumR04
        '
        Me.web_KeyNumR04.HeaderText = "WEB_登録番号"
        Me.web_KeyNumR04.Name = "web_KeyNumR04"
        Me.web_KeyNumR04.ReadOnly = True
        Me.web_KeyNumR04.Visible = False
        Me.web_KeyNumR04.Width = 113
        '
        'web_MnoR04
        '
        Me.web_MnoR04.HeaderText = "WEB_電子番号"
        Me.web_MnoR04.Name = "web_MnoR04"
        Me.web_MnoR04.ReadOnly = True
        Me.web_MnoR04.Visible = False
        Me.web_MnoR04.Width = 113
        '
        'dt_AutoNumR04
        '
        Me.dt_AutoNumR04.HeaderText = "DT_登録番号"
        Me.dt_AutoNumR04.Name = "dt_AutoNumR04"
        Me.dt_AutoNumR04.ReadOnly = True
        Me.dt_AutoNumR04.Visible = False
        Me.dt_AutoNumR04.Width = 102
        '
        'dgvManiR13
        '
        Me.dgvManiR13.AllowUserToAddRows = False
        Me.dgvManiR13.AllowUserToDeleteRows = False
        Me.dgvManiR13.AllowUserToResizeRows = False
        Me.dgvManiR13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvManiR13.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle57.BackColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle57.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle57.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle57.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle57.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvManiR13.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle57
        Me.dgvManiR13.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvManiR13.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LayoutNoR13, Me.KinouNoR13, Me.db_SScodeR13, Me.db_SSnameR13, Me.db_SSjcodeR13, Me.db_SSjnameR13, Me.SSnameR13, Me.SSynoR13, Me.SSadr1R13, Me.SSadr2R13, Me.SSadr3R13, Me.SSadr4R13, Me.SStelR13, Me.SSdateR13, Me.db_useSs_snoteR13, Me.db_ss_snoteR13, Me.ErrCntR13, Me.web_KeyNumR13, Me.web_MnoR13, Me.dt_AutoNumR13})
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle58.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle58.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle58.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle58.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle58.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvManiR13.DefaultCellStyle = DataGridViewCellStyle58
        Me.dgvManiR13.EnableHeadersVisualStyles = False
        Me.dgvManiR13.Location = New System.Drawing.Point(596, 172)
        Me.dgvManiR13.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dgvManiR13.Name = "dgvManiR13"
        Me.dgvManiR13.ReadOnly = True
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle59.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle59.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle59.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle59.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle59.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvManiR13.RowHeadersDefaultCellStyle = DataGridViewCellStyle59
        Me.dgvManiR13.RowTemplate.Height = 23
        Me.dgvManiR13.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvManiR13.Size = New System.Drawing.Size(30, 30)
        Me.dgvManiR13.TabIndex = 21
        '
        'LayoutNoR13
        '
        Me.LayoutNoR13.HeaderText = "レイアウト番号"
        Me.LayoutNoR13.Name = "LayoutNoR13"
        Me.LayoutNoR13.ReadOnly = True
        Me.LayoutNoR13.Visible = False
        Me.LayoutNoR13.Width = 99
        '
        'KinouNoR13
        '
        Me.KinouNoR13.HeaderText = "機能番号"
        Me.KinouNoR13.Name = "KinouNoR13"
        Me.KinouNoR13.ReadOnly = True
        Me.KinouNoR13.Visible = False
        Me.KinouNoR13.Width = 79
        '
        'db_SScodeR13
        '
        DataGridViewCellStyle60.Format = "#"
        Me.db_SScodeR13.DefaultCellStyle = DataGridViewCellStyle60
        Me.db_SScodeR13.HeaderText = "DB_最終者コード"
        Me.db_SScodeR13.Name = "db_SScodeR13"
        Me.db_SScodeR13.ReadOnly = True
        Me.db_SScodeR13.Width = 118
        '
        'db_SSnameR13
        '
        Me.db_SSnameR13.HeaderText = "DB_最終者名"
        Me.db_SSnameR13.Name = "db_SSnameR13"
        Me.db_SSnameR13.ReadOnly = True
        Me.db_SSnameR13.Width = 200
        '
        'db_SSjcodeR13
        '
        DataGridViewCellStyle61.Format = "#"
        Me.db_SSjcodeR13.DefaultCellStyle = DataGridViewCellStyle61
        Me.db_SSjcodeR13.HeaderText = "DB_最終場コード"
        Me.db_SSjcodeR13.Name = "db_SSjcodeR13"
        Me.db_SSjcodeR13.ReadOnly = True
        Me.db_SSjcodeR13.Width = 118
        '
        'db_SSjnameR13
        '
        Me.db_SSjnameR13.HeaderText = "DB_最終場名"
        Me.db_SSjnameR13.Name = "db_SSjnameR13"
        Me.db_SSjnameR13.ReadOnly = True
        Me.db_SSjnameR13.Width = 200
        '
        'SSnameR13
        '
        Me.SSnameR13.HeaderText = "最終場名"
        Me.SSnameR13.Name = "SSnameR13"
        Me.SSnameR13.ReadOnly = True
        Me.SSnameR13.Width = 200
        '
        'SSynoR13
        '
        Me.SSynoR13.HeaderText = "最終場郵便番号"
        Me.SSynoR13.Name = "SSynoR13"
        Me.SSynoR13.ReadOnly = True
        Me.SSynoR13.Width = 115
        '
        'SSadr1R13
        '
        Me.SSadr1R13.HeaderText = "最終場所在地１"
        Me.SSadr1R13.Name = "SSadr1R13"
        Me.SSadr1R13.ReadOnly = True
        Me.SSadr1R13.Width = 111
        '
        'SSadr2R13
        '
        Me.SSadr2R13.HeaderText = "最終場所在地２"
        Me.SSadr2R13.Name = "SSadr2R13"
        Me.SSadr2R13.ReadOnly = True
        Me.SSadr2R13.Width = 111
        '
        'SSadr3R13
        '
        Me.SSadr3R13.HeaderText = "最終場所在地３"
        Me.SSadr3R13.Name = "SSadr3R13"
        Me.SSadr3R13.ReadOnly = True
        Me.SSadr3R13.Width = 111
        '
        'SSadr4R13
        '
        Me.SSadr4R13.HeaderText = "最終場所在地４"
        Me.SSadr4R13.Name = "SSadr4R13"
        Me.SSadr4R13.ReadOnly = True
        Me.SSadr4R13.Width = 111
        '
        'SStelR13
        '
        Me.SStelR13.HeaderText = "最終場電話番号"
        Me.SStelR13.Name = "SStelR13"
        Me.SStelR13.ReadOnly = True
        Me.SStelR13.Width = 115
        '
        'SSdateR13
        '
        Me.SSdateR13.HeaderText = "最終終了日"
        Me.SSdateR13.Name = "SSdateR13"
        Me.SSdateR13.ReadOnly = True
        Me.SSdateR13.Width = 91
        '
        'db_useSs_snoteR13
        '
        Me.db_useSs_snoteR13.HeaderText = "DB_最終処分場区分"
        Me.db_useSs_snoteR13.Name = "db_useSs_snoteR13"
        Me.db_useSs_snoteR13.ReadOnly = True
        Me.db_useSs_snoteR13.Visible = False
        Me.db_useSs_snoteR13.Width = 139
        '
        'db_ss_snoteR13
        '
        Me.db_ss_snoteR13.HeaderText = "DB_最終処分場手打"
        Me.db_ss_snoteR13.Name = "db_ss_snoteR13"
        Me.db_ss_snoteR13.ReadOnly = True
        Me.db_ss_snoteR13.Width = 139
        '
        'ErrCntR13
        '
        Me.ErrCntR13.HeaderText = "エラー件数"
        Me.ErrCntR13.Name = "ErrCntR13"
        Me.ErrCntR13.ReadOnly = True
        Me.ErrCntR13.Visible = False
        Me.ErrCntR13.Width = 82
        '
        'web_KeyNumR13
        '
        Me.web_KeyNumR13.HeaderText = "WEB_登録番号"
        Me.web_KeyNumR13.Name = "web_KeyNumR13"
        Me.web_KeyNumR13.ReadOnly = True
        Me.web_KeyNumR13.Visible = False
        Me.web_KeyNumR13.Width = 113
        '
        'web_MnoR13
        '
        Me.web_MnoR13.HeaderText = "WEB_電子番号"
        Me.web_MnoR13.Name = "web_MnoR13"
        Me.web_MnoR13.ReadOnly = True
        Me.web_MnoR13.Visible = False
        Me.web_MnoR13.Width = 113
        '
        'dt_AutoNumR13
        '
        Me.dt_AutoNumR13.HeaderText = "DT_登録番号"
        Me.dt_AutoNumR13.Name = "dt_AutoNumR13"
        Me.dt_AutoNumR13.ReadOnly = True
        Me.dt_AutoNumR13.Visible = False
        Me.dt_AutoNumR13.Width = 102
        '
        'dgvManiR05
        '
        Me.dgvManiR05.AllowUserToAddRows = False
        Me.dgvManiR05.AllowUserToDeleteRows = False
        Me.dgvManiR05.AllowUserToResizeRows = False
        Me.dgvManiR05.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvManiR05.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle62.BackColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle62.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle62.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle62.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle62.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvManiR05.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle62
        Me.dgvManiR05.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvManiR05.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LayoutNoR05, Me.KinouNoR05, Me.RenNoR05, Me.RenNumR05, Me.ErrCntR05, Me.web_KeyNumR05, Me.web_MnoR05, Me.dt_AutoNumR05})
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle63.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle63.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle63.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle63.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle63.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvManiR05.DefaultCellStyle = DataGridViewCellStyle63
        Me.dgvManiR05.EnableHeadersVisualStyles = False
        Me.dgvManiR05.Location = New System.Drawing.Point(629, 172)
        Me.dgvManiR05.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dgvManiR05.Name = "dgvManiR05"
        Me.dgvManiR05.ReadOnly = True
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle64.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle64.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle64.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle64.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle64.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvManiR05.RowHeadersDefaultCellStyle = DataGridViewCellStyle64
        Me.dgvManiR05.RowTemplate.Height = 23
        Me.dgvManiR05.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvManiR05.Size = New System.Drawing.Size(30, 30)
        Me.dgvManiR05.TabIndex = 22
        '
        'LayoutNoR05
        '
        Me.LayoutNoR05.HeaderText = "レイアウト番号"
        Me.LayoutNoR05.Name = "LayoutNoR05"
        Me.LayoutNoR05.ReadOnly = True
        Me.LayoutNoR05.Visible = False
        Me.LayoutNoR05.Width = 99
        '
        'KinouNoR05
        '
        Me.KinouNoR05.HeaderText = "機能番号"
        Me.KinouNoR05.Name = "KinouNoR05"
        Me.KinouNoR05.ReadOnly = True
        Me.KinouNoR05.Visible = False
        Me.KinouNoR05.Width = 79
        '
        'RenNoR05
        '
        Me.RenNoR05.HeaderText = "連絡No."
        Me.RenNoR05.Name = "RenNoR05"
        Me.RenNoR05.ReadOnly = True
        Me.RenNoR05.Width = 67
        '
        'RenNumR05
        '
        Me.RenNumR05.HeaderText = "連絡番号"
        Me.RenNumR05.Name = "RenNumR05"
        Me.RenNumR05.ReadOnly = True
        Me.RenNumR05.Width = 79
        '
        'ErrCntR05
        '
        Me.ErrCntR05.HeaderText = "エラー件数"
        Me.ErrCntR05.Name = "ErrCntR05"
        Me.ErrCntR05.ReadOnly = True
        Me.ErrCntR05.Visible = False
        Me.ErrCntR05.Width = 82
        '
        'web_KeyNumR05
        '
        Me.web_KeyNumR05.HeaderText = "WEB_登録番号"
        Me.web_KeyNumR05.Name = "web_KeyNumR05"
        Me.web_KeyNumR05.ReadOnly = True
        Me.web_KeyNumR05.Visible = False
        Me.web_KeyNumR05.Width = 113
        '
        'web_MnoR05
        '
        Me.web_MnoR05.HeaderText = "WEB_電子番号"
        Me.web_MnoR05.Name = "web_MnoR05"
        Me.web_MnoR05.ReadOnly = True
        Me.web_MnoR05.Visible = False
        Me.web_MnoR05.Width = 113
        '
        'dt_AutoNumR05
        '
        Me.dt_AutoNumR05.HeaderText = "DT_登録番号"
        Me.dt_AutoNumR05.Name = "dt_AutoNumR05"
        Me.dt_AutoNumR05.ReadOnly = True
        Me.dt_AutoNumR05.Visible = False
        Me.dt_AutoNumR05.Width = 102
        '
        'dgvManiR06
        '
        Me.dgvManiR06.AllowUserToAddRows = False
        Me.dgvManiR06.AllowUserToDeleteRows = False
        Me.dgvManiR06.AllowUserToResizeRows = False
        Me.dgvManiR06.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvManiR06.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle65.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle65.BackColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle65.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle65.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle65.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle65.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvManiR06.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle65
        Me.dgvManiR06.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvManiR06.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LayoutNoR06, Me.KinouNoR06, Me.BikouNoR06, Me.BikouR06, Me.ErrCntR06, Me.web_KeyNumR06, Me.web_MnoR06, Me.dt_AutoNumR06})
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle66.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle66.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle66.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle66.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle66.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvManiR06.DefaultCellStyle = DataGridViewCellStyle66
        Me.dgvManiR06.EnableHeadersVisualStyles = False
        Me.dgvManiR06.Location = New System.Drawing.Point(662, 172)
        Me.dgvManiR06.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.dgvManiR06.Name = "dgvManiR06"
        Me.dgvManiR06.ReadOnly = True
        DataGridViewCellStyle67.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle67.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        DataGridViewCellStyle67.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle67.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle67.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle67.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvManiR06.RowHeadersDefaultCellStyle = DataGridViewCellStyle67
        Me.dgvManiR06.RowTemplate.Height = 23
        Me.dgvManiR06.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvManiR06.Size = New System.Drawing.Size(30, 30)
        Me.dgvManiR06.TabIndex = 23
        '
        'LayoutNoR06
        '
        Me.LayoutNoR06.HeaderText = "レイアウト番号"
        Me.LayoutNoR06.Name = "LayoutNoR06"
        Me.LayoutNoR06.ReadOnly = True
        Me.LayoutNoR06.Visible = False
        Me.LayoutNoR06.Width = 99
        '
        'KinouNoR06
        '
        Me.KinouNoR06.HeaderText = "機能番号"
        Me.KinouNoR06.Name = "KinouNoR06"
        Me.KinouNoR06.ReadOnly = True
        Me.KinouNoR06.Visible = False
        Me.KinouNoR06.Width = 79
        '
        'BikouNoR06
        '
        Me.BikouNoR06.HeaderText = "備考№"
        Me.BikouNoR06.Name = "BikouNoR06"
        Me.BikouNoR06.ReadOnly = True
        Me.BikouNoR06.Width = 67
        '
        'BikouR06
        '
        Me.BikouR06.HeaderText = "備考"
        Me.BikouR06.Name = "BikouR06"
        Me.BikouR06.ReadOnly = True
        Me.BikouR06.Width = 55
        '
        'ErrCntR06
        '
        Me.ErrCntR06.HeaderText = "エラー件数"
        Me.ErrCntR06.Name = "ErrCntR06"
        Me.ErrCntR06.ReadOnly = True
        Me.ErrCntR06.Visible = False
        Me.ErrCntR06.Width = 82
    End Sub

End Class
