' Holds the fixed values the program's web and ASP features share: message texts, server names,
' numbered code sets for tables, files, operating modes, maintenance kinds and transfer flags,
' field-offset tables and plain data structures for search and transfer parameters. Most members
' are compile-time constants, so callers read them through the class name and nothing is stored
' between calls. Two Shared helpers turn an ASP_ mode code into a display label. Four more read
' environment variables on each call to tell which variant of the program is running. Option
' Strict Off lets string and number values mix through implicit conversion anywhere in the file.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports RALBETO.CsmsCom
Imports RALBETO.CWebUtl

''' <summary>
''' Every member is a constant, a nested structure or a Shared function, so code uses this class by
''' name and never needs an instance of it.
''' </summary>
Public Class CWebUtl
    '//=========================================================================================
    '// ASP定数定義
    '//=========================================================================================
    '// システム区分定数
    '//=========================================================================================
    Public Const ID_1RO As String = "\Ichiro.Exe"       ''産廃イチローのシステムID
    Public Const ID_ASP As String = "\SanpaiWEB.Exe"    ''産廃イチローのシステムID


    ''//=========================================================================================
    ''// ASP定数定義
    ''//=========================================================================================
    Public Const ASP_WEB As String = "C:\Soft\RALBETO\Dat\Web" '//ASPサーバのデータベース設置パス名
    Public Const ASP_LOG As String = "C:\Soft\RALBETO\Dat\Log\Asp" '//Aspログデータ取得先

    ''' <summary>
    ''' The ASP_VER codes 1, 2 and 3 are distinct selectors for which system a version value belongs
    ''' to; they are not version numbers themselves.
    ''' </summary>
    Public Const ASP_VER_1RO As Integer = 1 '//産廃イチローシステムVer.
    Public Const ASP_VER_WEB As Integer = 2 '//産廃ウェブシステムVer.
    Public Const ASP_VER_EXE As Integer = 3 '//産廃実行Ｖｅｒ．

    ''//=========================================================================================
    ''// ASP共通メッセージ定数定義
    ''//=========================================================================================
    Public Const WEB_MSG_BUSY As String = "現在、アクセスが集中しているため送受信を制限しています。" & vbCrLf &
                                          "ご迷惑をおかけして申し訳ありません。"
    Public Const WEB_MSG_MAINT As String = "現在、ＡＳＰサーバがメンテナンス中のため動作を中断しました。" & vbCrLf &
                                           "ご迷惑をおかけして申し訳ありません。"
    Public Const WEB_MSG_JW_MAINT As String = "現在、ＪＷＮＥＴサーバがメンテナンス中のため動作を中断しました。" & vbCrLf &
                                              "ご迷惑をおかけして申し訳ありません。"
    Public Const WEB_MSG_JW_MAINT2 As String = "現在、ＪＷＮＥＴサーバがメンテナンス中です。" & vbCrLf &
                                               "ご注意ください。"
    Public Const WEB_MSG_VERUP1 As String = "ＳＭＳ_ＡＳＰシステムをバージョンアップしてください。"
    Public Const WEB_MSG_VERUP2 As String = "データベースのバックアップを行った後" & vbCrLf &
                                            "産廃イチローシステムをバージョンアップしてください。"

    Public Const WEB_MSG_UPQUE As String = "登録しますがよろしいですか？"
    Public Const WEB_MSG_DLQUE As String = "削除しますがよろしいですか？"
    Public Const WEB_MSG_NEW As String = "起動引数が不正です。"
    Public Const WEB_MSG_NOUP As String = "指定ユーザではアップロードできません。"
    Public Const WEB_MSG_UPLD As String = "アップロードファイルが見つかりません。" & vbCrLf &
                                          "もう一度アップロードしてください。"
    Public Const WEB_MSG_UPOK As String = "登録できました。"
    Public Const WEB_MSG_DLOK As String = "削除できました。"
    Public Const WEB_MSG_UPNG As String = "登録に失敗しました。"
    Public Const WEB_MSG_TITLE As String = "メンテナンス"


    '----------------------------------------
    '//FTP()
    '----------------------------------------
    Public Const ASP_SVR1 As String = "https://www.manifest-portal.example"
    Public Const ASP_SVR2 As String = "https://www2.manifest-portal.example"
    Public Const ASP_SVR3 As String = "https://www3.manifest-portal.example"
    Public Const ASP_SVR4 As String = "https://www4.manifest-portal.example"
    Public Const ASP_SVR5 As String = "https://www5.manifest-portal.example"
    Public Const ASP_SVR6 As String = "https://www6.manifest-portal.example"
    Public Const ASP_SVR7 As String = "https://www7.manifest-portal.example"
    Public Const ASP_SVR8 As String = "https://www8.manifest-portal.example"
    Public Const ASP_SVR9 As String = "https://www9.manifest-portal.example"
    Public Const ASP_SVR10 As String = "https://www10.manifest-portal.example"
    ''' <summary>
    ''' ASP_SVR0 points at the same host as ASP_SVR4 and ASP_FTP4 but uses plain http, so it differs
    ''' from ASP_SVR4 only in scheme.
    ''' </summary>
    Public Const ASP_SVR0 As String = "http://www4.manifest-portal.example" '//2013/05/13 NAV TEST

    Public Const ASP_FTP1 As String = "www.manifest-portal.example"
    Public Const ASP_FTP2 As String = "www2.manifest-portal.example"
    Public Const ASP_FTP3 As String = "www3.manifest-portal.example"
    Public Const ASP_FTP4 As String = "www4.manifest-portal.example"
    Public Const ASP_FTP5 As String = "www5.manifest-portal.example"
    Public Const ASP_FTP6 As String = "www6.manifest-portal.example"
    Public Const ASP_FTP7 As String = "www7.manifest-portal.example"
    Public Const ASP_FTP8 As String = "www8.manifest-portal.example"
    Public Const ASP_FTP9 As String = "www9.manifest-portal.example"
    Public Const ASP_FTP10 As String = "www10.manifest-portal.example"

    ''//=========================================================================================
    ''// ASPテーブル名定数定義
    ''//=========================================================================================
    Public Const TB_NONE As Integer = 0             'テーブルなし
    Public Const TB_M01 As Integer = 1              'Ｍ０１業者マスタ
    Public Const TB_M02 As Integer = 2              'Ｍ０２マニフェスト
    Public Const TB_M03 As Integer = 3              'Ｍ０３マニフェスト産廃
    Public Const TB_M03NO As Integer = 4           'Ｍ０３マニフェスト産廃(番号１−1)
    Public Const TB_M03DET As Integer = 5           'Ｍ０３マニフェスト産廃(番号１−2)
    Public Const TB_M04 As Integer = 6              'Ｍ０４マニフェスト運賃
    Public Const TB_M05 As Integer = 7              'Ｍ０５マニフェストコメント
    Public Const TB_M06 As Integer = 8              'Ｍ０６マニフェストマスタ
    Public Const TB_M06NO As Integer = 9           'Ｍ０６マニフェストマスタ(番号１)
    Public Const TB_M06DET As Integer = 10          'Ｍ０６マニフェストマスタ(番号２)
    Public Const TB_M10 As Integer = 11          'Ｍ１０廃棄物種類
    Public Const TB_M101 As Integer = 12          'Ｍ１０１車種マスタ
    Public Const TB_M102 As Integer = 13         'Ｍ１０２住所マスタ
    Public Const TB_M11 As Integer = 14            'Ｍ１１処分受託マスタ
    Public Const TB_M12 As Integer = 15            'Ｍ１２運賃マスタ
    Public Const TB_M13 As Integer = 16            'Ｍ１３作業コードマスタ
    Public Const TB_M131 As Integer = 17            'Ｍ１３１単位マスタ
    Public Const TB_M14 As Integer = 18            'Ｍ１４処分方法マスタ
    Public Const TB_M17 As Integer = 19            'Ｍ１7変換マスタ
    Public Const TB_M19 As Integer = 20            'Ｍ１9取引先担当者マスタ
    Public Const TB_CAR As Integer = 21            '車輌マスタ
    Public Const TB_KIND As Integer = 22            '廃棄物種類
    Public Const TB_PERSON As Integer = 23            '作業者マスタ
    Public Const TB_MSDATA As Integer = 24            'マニフェストデータマスタ
    Public Const TB_MSKIND As Integer = 25            'マニフェスト種類マスタ
    Public Const TB_KAISYA As Integer = 26            '会社マスタ
    Public Const TB_BSEC As Integer = 27            '部門マスタ
    Public Const TB_TANTO As Integer = 28            '担当者マスタ
    Public Const TB_INFO As Integer = 29            'インフォマスタ
    Public Const TB_ADMIN As Integer = 30            '事務マスタ
    Public Const TB_KEIYAKU As Integer = 31            '契約マスタ
    Public Const TB_COMP As Integer = 32            '比較マスタ
    Public Const TB_YOYAKU As Integer = 33          '予約
    Public Const TB_M01TAN As Integer = 34            'Ｍ０１担当者マスタ
    Public Const TB_M05TAN As Integer = 35            'Ｍ０５担当者マスタ
    Public Const TB_ZIP As Integer = 36            '住所簡易マスタ
    Public Const TB_MSDATAUN As Integer = 37            'マニフェストデータマスタ[
    ''//----------------------------------------------------
    ''// FileUp,FileDown テーブル定数
    ''//----------------------------------------------------
    Public Const FL_UPNM As Integer = 1           '業者ユーザマスタ
    Public Const FL_DWNM As Integer = 2           'ユーザマスタ
    Public Const FL_DWLC As Integer = 3           'ICコードファイル
    Public Const FL_LCLG As Integer = 4           'ログデータ
    Public Const FL_INFO As Integer = 5           'インフォ
    Public Const FL_RACT As Integer = 6           'REACT
    Public Const FL_JWIN As Integer = 7           'Jwnet差分

    ''//----------------------------------------------------
    ''// CdbBaseのモード
    ''//----------------------------------------------------
    Public Const DB_INS As Integer = 1
    Public Const DB_UP As Integer = 2
    Public Const DB_DEL As Integer = 3

    ''//----------------------------------------------------
    ''// システム運用区分
    ''//----------------------------------------------------
    Public Const ASP_NONE As Integer = 0
    Public Const ASP_USER As Integer = 1        '運用中
    Public Const ASP_DEVP As Integer = 8        '試験中
    Public Const ASP_DEMO As Integer = 9        'デモ中

    ''//----------------------------------------------------
    ''// 使用区分
    ''//----------------------------------------------------
    Public Const USE_NONE As Integer = 0
    Public Const USE_HCD As Integer = 1
    Public Const USE_TCD As Integer = 2
    Public Const USE_SCD As Integer = 4

    ''//----------------------------------------------------
    ''// マニパターン
    ''//----------------------------------------------------
    ''----------------------------------------
    ''2005/06/16 ADD  ---------------- START
    ''----------------------------------------
    Public Const MANI_PAPR As Integer = 0       '紙マニ
    Public Const MANI_ELEC As Integer = 1       '電子マニ
    Public Const MANI_ANAT As Integer = 2       'アナログ発行
    ''----------------------------------------

    ''//----------------------------------------------------
    ''// メンテナンス情報区分
    ''//----------------------------------------------------
    Public Const MAINT_NONE As Integer = 0
    Public Const MAINT_ERROR As Integer = 1
    Public Const MAINT_WARNING As Integer = 2
    Public Const MAINT_VERSION As Integer = 3
    Public Const MAINT_JWMNT As Integer = 4
    Public Const MAINT_JWERR As Integer = 5
    Public Const MAINT_TIME As Integer = 6
    Public Const MAINT_TEST As Integer = 7
    Public Const MAINT_ICHI As Integer = 8
    Public Const MAINT_BUSY As Integer = 10

    ''//----------------------------------------------------
    ''// FTP関連 SANPAI-C++より転記
    ''//----------------------------------------------------
    Public Const FTP_CHMOD_EVRY As String = "0777" 'FTP chmodコマンドパラメータ
    Public Const FTP_PORT As Integer = 21               'FTPポートナンバーデフォルト値
    ''' <summary>
    ''' The FTP_TIMER_ values are plain integers whose unit is fixed only by the code that reads
    ''' them; 60, 300 and 600 give the download limit twice the FTP_TIMER_MIN value and ten times
    ''' FTP_TIMER_SEC.
    ''' </summary>
    Public Const FTP_TIMER_SEC As Integer = 60         '秒単位のタイムオーバー値
    Public Const FTP_TIMER_MIN As Integer = 300        '分単位のタイムオーバー値
    Public Const FTP_TIMER_DWN As Integer = 600        'ダウンロードのタイムオーバー値

    ''//----------------------------------------------------
    ''// HCD-ID関連 →前出しするだけ
    ''//----------------------------------------------------
    Public Const CODE_ASP_ID As Integer = 1001          'ASP用ＨＣＤ
    Public Const CODE_ASP_KEN As Integer = 1013          'ASP検用ＨＣＤ

    ''//----------------------------------------------------
    ''// SY_NO定数→ＳＹを前出しにしただけ
    ''//----------------------------------------------------
    Public Const CODE_NO_FTP As Integer = 10        'FTPアップ用
    Public Const CODE_NO_CHECK As Integer = 11        'チェックデータ通信用
    Public Const CODE_NO_USE As Integer = 12        '使用教習用
    Public Const CODE_NO_LAST As Integer = 15        '最新データ取得用
    Public Const CODE_NO_TRANS As Integer = 16        '転送問い合わせ番号
    Public Const CODE_NO_REQUEST As Integer = 20        '依頼データダウンロード用

    ''----------------------------------------------------
    ''// SMSカンパニー用ユーザ
    ''----------------------------------------------------
    Public Const REST_RALBETO_USER As String = "123456789,987654321,111111111,222222222,333333333,444444444,555555555,666666666,777777777,888888888,999999999"
    ''当番制制限時刻(JW)---------------------------------------------
    Public Const JW_REAL_OPEN As String = "060000" '//本番時
    Public Const JW_REAL_CLOS As String = "205000" '//本番時
    Public Const JW_DEMO_OPEN As String = "090000" 'デモ時
    Public Const JW_DEMO_CLOS As String = "180000" 'デモ時
    ''当番制制限時刻(ASP)---------------------------------------------
    Public Const ASP_REAL_OPEN As String = "040000" '//本番時
    Public Const ASP_REAL_CLOS As String = "235000" '//本番時

    ''//----------------------------------------------------
    ''// マニ発行種類(CSVアウト)
    ''//----------------------------------------------------
    Public Const MANI_TYOKU As Integer = 1
    Public Const MANI_TUMI As Integer = 2
    Public Const MANI_KEN As Integer = 3

    ''トレースログの保持形式
    Public Const DEBUG_LOG As String = "debug.cfg"  'ファイル名
    Public Const DEBUG_FILE As String = "debug.log" 'メッセージファイル

    ''//----------------------------------------------------
    ''// SQLデータベースのタイムアウト規定値) 
    ''//----------------------------------------------------
    Public Const SQL_TIMEOUT As Integer = 600

    ''最大スレッド数
    Public Const MAX_THERAD As Integer = 5

    ''// タラク番号定数定義
    Public Const SY_TRNCE_M01 As Integer = 1        ''// Ｍ１
    Public Const SY_TRNCE_M03 As Integer = 2        ''// Ｍ３
    Public Const SY_TRNCE_M06 As Integer = 3            ''// Ｍ６

    ''// タラク番号定数定義
    Public Const SY_TRANC_FINAL As String = "2000"        ''// 最終データタラク
    Public Const SY_TRANC_FNLREM As String = "2100"      ''// 不明データタラク

    ''//====================================================
    ''// 転送フラグ定数定義
    ''//== SY_NO = CODE_NO_CHECK、SYTRANS= CODE_NO_OK 以外で使用されている
    ''//====================================================
    Public Const SY_TRANS_RESERV As Integer = 0  ''//予約済み
    Public Const SY_TRANS_KARI As Integer = 1    ''//予約
    Public Const SY_TRANS_NONE As Integer = 0            '転送無し
    Public Const SY_TRANS_FIRST As Integer = 1            '一次フラグON用+1
    Public Const SY_TRANS_SECOND As Integer = 2            '二次フラグON用+2
    Public Const SY_TRANS_THIRD As Integer = 4            '三次フラグON用+4

    ''//----------------------------------------------------
    ''//--送信フラグ　JW_TRNCE
    ''//----------------------------------------------------
    Public Const JW_TRNCEON = 0     '//未送信
    Public Const JW_TRNCEOF = 1     '//送信済
    Public Const JW_TRNCEOT = 2     '//該当無し

    ''//----------------------------------------------------
    ''// 環境変数定義
    ''//----------------------------------------------------
    Public Const ENV_SANPAI As String = "SANPAI"
    Public Const ENV_VALSMS As String = "RALBETO"
    Public Const ENV_VALNCS As String = "NCS"

    ''//----------------------------------------------------
    ''// ログイン パスワード定義
    ''//----------------------------------------------------
    Public Const PASS_DEMO As String = "<DEMO_PASSWORD>"           'デモパスワード
    Public Const PASS_DEVP As String = "<DEVP_PASSWORD>"           '管理用パスワード
    ''' <summary>
    ''' PASS_ZERO is six "0" characters kept as text, so its length and leading zeros survive,
    ''' whereas a numeric conversion would reduce it to 0.
    ''' </summary>
    Public Const PASS_ZERO As String = "000000"           'ゼロパスワード(６桁)
    Public Const PASS_REAL As String = "<REAL_PASSWORD>"           '本番用パスワード
    Public Const PASS_TEST As String = "<TEST_PASSWORD>"           'テスト用パスワード
    Public Const PASS_FREE As String = "<FREE_PASSWORD>"           '自由利用用パスワード

    ''//----------------------------------------------------
    ''// オープンクローズ区分
    ''//----------------------------------------------------
    Public Const AP_OPEN As Integer = 1
    Public Const AP_CLOSE As Integer = 2

    ''//----------------------------------------------------
    ''// 144 = 16 * 9(FM_CNST)
    ''//----------------------------------------------------
    Public Const FM_CNST As Integer = (16 * 9)

    ''//----------------------------------------------------
    ''// Js,Ks,As,Esテーブルデータ項目
    ''//  if文の右辺値が実値の場合に使用するオフセット値定義
    ''//----------------------------------------------------
    ''//01.JsからJoinした業者種類　データ取得（ＮＯなし）項目
    ''//  .Approcess
    ''//  .Aptemp
    ''//  .Apparcycl
    Public Const ASP_M01_CODE As Integer = 1        ''//コード
    Public Const ASP_M01_NAME As Integer = 2        ''//名称１
    Public Const ASP_M01_ADR1 As Integer = 3        ''//住所１
    Public Const ASP_M01_ADR2 As Integer = 4        ''//住所２
    Public Const ASP_M01_ZIP As Integer = 5         ''//郵便番号
    Public Const ASP_M01_TEL As Integer = 6         ''//電話番号
    ''//右辺値が定数の場合(暗黙の了解)
    Public Const ASP_M01_EDI As Integer = 21      ''// JW-CD
    Public Const ASP_M01_PASS As Integer = 22        ''// PW
    Public Const ASP_M01_DAIRI As Integer = 23       ''// 代理フラグ
    Public Const ASP_M01_TYOKU As Integer = 24       ''// 直行
    Public Const ASP_M01_MANI As Integer = 25    ''// DM-KBN

    ''//02.Jsから取り込んだ産廃ASPファイル 区分マスタ取得
    Public Const ASP_M02_CODE As Integer = 1        ''//コード
    Public Const ASP_M02_NAME As Integer = 2        ''//名称１
    Public Const ASP_M02_ADR1 As Integer = 3        ''//住所１
    Public Const ASP_M02_ADR2 As Integer = 4        ''//住所２
    Public Const ASP_M02_ZIP As Integer = 5         ''//郵便番号
    Public Const ASP_M02_TEL As Integer = 6         ''//電話番号
    '//----- ns
    ''//03.Js,Ksから取り込んだ産廃ASPファイル 区分マスタ取得
    Public Const ASP_M03_CODE As Integer = 1        ''//コード
    Public Const ASP_M03_NAME As Integer = 2        ''//名称１
    Public Const ASP_M03_ADR1 As Integer = 3        ''//住所１
    Public Const ASP_M03_ADR2 As Integer = 4        ''//住所２
    Public Const ASP_M03_ZIP As Integer = 5         ''//郵便番号
    Public Const ASP_M03_TEL As Integer = 6         ''//電話番号
    Public Const ASP_M03_OWN As Integer = 11      ''//自社フラグ　JO_NOWN
    ''//右辺値が定数の場合(暗黙の了解)
    Public Const ASP_M03_EDI As Integer = 21      ''// JW-CD
    Public Const ASP_M03_PASS As Integer = 22        ''// PW
    ''//04.JsとKsから取り込んだ産廃ASPファイル 区分マスタ取得
    Public Const ASP_M04_CODE As Integer = 1        ''//コード
    Public Const ASP_M04_NAME As Integer = 2        ''//名称１
    Public Const ASP_M04_ADR1 As Integer = 3        ''//住所１
    Public Const ASP_M04_ADR2 As Integer = 4        ''//住所２
    Public Const ASP_M04_ZIP As Integer = 5         ''//郵便番号
    Public Const ASP_M04_TEL As Integer = 6         ''//電話番号
    ''//05.Js,KsからJoinした業者住所　データ取得（ＮＯあり）項目
    Public Const ASP_M05_CODE As Integer = 1        ''//コード
    Public Const ASP_M05_NAME As Integer = 2        ''//名称１
    Public Const ASP_M05_ADR1 As Integer = 3        ''//住所１
    Public Const ASP_M05_ADR2 As Integer = 4        ''//住所２
    Public Const ASP_M05_ZIP As Integer = 5         ''//郵便番号
    Public Const ASP_M05_TEL As Integer = 6         ''//電話番号
    ''//06.Js,Ksから取り込んだ産廃ASPファイル マニフェストマスタ取得
    Public Const ASP_M06_CODE As Integer = 1        ''//コード
    Public Const ASP_M06_NAME As Integer = 2        ''//名称１
    Public Const ASP_M06_ADR1 As Integer = 3        ''//住所１
    Public Const ASP_M06_ADR2 As Integer = 4        ''//住所２
    Public Const ASP_M06_ZIP As Integer = 5         ''//郵便番号
    Public Const ASP_M06_TEL As Integer = 6         ''//電話番号
    Public Const ASP_M06_OWN As Integer = 11      ''//自社フラグ　JO_NOWN
    ''//右辺値が定数の場合(暗黙の了解)
    Public Const ASP_M06_EDI As Integer = 21      ''// JW-CD
    Public Const ASP_M06_PASS As Integer = 22        ''// PW
    ''' <summary>
    ''' ASP_M06_CO and ASP_M06_SH open a third range at 31, kept apart from the 21 range, so these
    ''' entries cannot collide with the JW-CD or password offsets.
    ''' </summary>
    Public Const ASP_M06_CO As Integer = 31      ''//   コード（ＪＯ）
    Public Const ASP_M06_SH As Integer = 32      ''//   事業所

    ''//101.Js,KsからJoinした車種マスタ　データ取得（ＮＯなし）項目
    Public Const ASP_M101_NAME As Integer = 1        ''//名称１
    ''//右辺値が定数の場合(暗黙の了解)
    '//----- ns
    ''//102.Js,Ksから取り込んだ産廃ASPファイル 住所マスタ取得
    Public Const ASP_M102_NAME As Integer = 1        ''//名称１
    ''' <summary>
    ''' In the M10x and M1x groups the low offsets mean something different in each group, for
    ''' example ASP_M10_KIND is 3 while 1 is a name elsewhere. The business-number offset stays at
    ''' 21 in M102, M11, M12, M131 and M17.
    ''' </summary>
    Public Const ASP_M102_ENO As Integer = 21      ''//   業者番号
    ''//10.Js,Ksから取り込んだ産廃ASPファイル 廃棄物種類取得
    Public Const ASP_M10_NAME As Integer = 1        ''//廃棄物種類名
    Public Const ASP_M10_MKIND As Integer = 2        ''//ﾏﾆ種類
    Public Const ASP_M10_KIND As Integer = 3        ''//種類フラグ
    ''//11.Js,Ksから取り込んだ産廃ASPファイル 処分受託マスタ取得
    Public Const ASP_M11_NAME As Integer = 1        ''//単位名
    Public Const ASP_M11_ENO As Integer = 21      ''//   業者番号
    ''//12.Js,Ksから取り込んだ産廃ASPファイル 運賃マスタ取得
    Public Const ASP_M12_NAME As Integer = 1        ''//単位名
    Public Const ASP_M12_ENO As Integer = 21      ''//   業者番号
    ''//13.Js,Ksから取り込んだ産廃ASPファイル 作業コードマスタ取得
    Public Const ASP_M13_NAME As Integer = 1        ''//単位名
    ''//131.Js,Ksから取り込んだ産廃ASPファイル 単位マスタ取得
    Public Const ASP_M131_NAME As Integer = 1        ''//単位名
    Public Const ASP_M131_ENO As Integer = 21      ''//   業者番号
    ''//17.Js,Ksから取り込んだ産廃ASPファイル 変換マスタ取得
    Public Const ASP_M17_NAME As Integer = 1        ''//単位名
    Public Const ASP_M17_ENO As Integer = 21      ''//   業者番号

    ''----------------------------------------
    ''2005/06/01 ADD  ---------------- START
    ''----------------------------------------
    ''//----- ns
    ''//14.Js,Ksから取り込んだ産廃ASPファイル 車種マスタ取得
    Public Const ASP_MCARKIND_CODE As Integer = 1       ''//コード
    Public Const ASP_MCARKIND_NAME As Integer = 2       ''//名称
    ''' <summary>
    ''' ASP_MCARKIND_ENO is 3, not 21 like the other ENO offsets, so code written for the 21
    ''' convention does not carry over to this group.
    ''' </summary>
    Public Const ASP_MCARKIND_ENO As Integer = 3        ''//業者番号(追加)

    ''//----- ns
    ''//15.Js,Ksから取り込んだ産廃ASPファイル マニフェストデータマスタ取得
    Public Const ASP_MSD_MKBN As Integer = 10       ''//マニフェスト区分
    Public Const ASP_MSD_COMNO1 As Integer = 11       ''//コメント番号１
    Public Const ASP_MSD_COMNO2 As Integer = 12       ''//コメント番号２
    Public Const ASP_MSD_COMNO3 As Integer = 13       ''//コメント番号３
    Public Const ASP_MSD_LOCK As Integer = 14       ''//ロックフラグ
    Public Const ASP_MSD_UDATE As Integer = 15       ''//更新日付
    Public Const ASP_MSD_KEY As Integer = 16         ''//登録キー
    Public Const ASP_MSD_MNO As Integer = 17         ''//マニフェスト番号

    ''//16.Js,Ksから取り込んだ産廃ASPファイル ユニオンマスタ取得
    Public Const ASP_MSU_TCD As Integer = 1         ''//取引先コード
    ''//右辺値が定数の場合(暗黙の了解)
    Public Const ASP_UNION_NO As Integer = 1      ''// 業者コード
    Public Const ASP_UNION_PW As Integer = 2         ''//パスワード

    ''//18.Js,Ksから取り込んだ産廃ASPファイル 社名マスタ取得
    Public Const ASP_CNST_NAME As Integer = 1       ''//業者名
    Public Const ASP_CNST_H1CD As Integer = 2       ''//廃棄物１処分業コード
    Public Const ASP_CNST_H2CD As Integer = 3       ''//廃棄物２処分業コード
    Public Const ASP_CNST_TCD As Integer = 4        ''//収集コード
    Public Const ASP_CNST_SCD As Integer = 5        ''//積替コード
    Public Const ASP_CNST_PASS As Integer = 6       ''//ASPログインパス
    Public Const ASP_CNST_HCD2 As Integer = 7       ''//廃棄物２処分業コード
    Public Const ASP_CNST_TCD2 As Integer = 8       ''//収集コード２
    Public Const ASP_CNST_SCD2 As Integer = 9       ''//積替コード２
    Public Const ASP_CNST_POST As Integer = 10       ''//郵便番号
    Public Const ASP_CNST_ADR1 As Integer = 11      ''//住所１
    Public Const ASP_CNST_ADR2 As Integer = 12      ''//住所２
    Public Const ASP_CNST_SMSID As Integer = 13     ''//ASPID

    ''' <summary>
    ''' The M06_SEL_ modes 1 to 4 and the ASP_LST_ kinds 1 to 7 that follow are both consecutive
    ''' from 1, so 0 matches no entry in either set.
    ''' </summary>
    Public Const M06_SEL_NAME As Integer = 1        '//名称検索
    Public Const M06_SEL_ONLY As Integer = 2                  '//業者番号マスタのみ検索
    Public Const M06_SEL_ALLOR As Integer = 3       '//業者マスタと番号マスタ検索
    Public Const M06_SEL_NMADR As Integer = 4       '//名称と住所検索

    Public Const ASP_LST_RESEV As Integer = 1       'リスト 予約
    Public Const ASP_LST_TRANS As Integer = 2       'リスト 通常
    Public Const ASP_LST_ERR As Integer = 3         'リスト エラー
    Public Const ASP_LST_CNENT As Integer = 4       'リスト CO
    Public Const ASP_LST_DNENT As Integer = 5       'リスト DO
    Public Const ASP_LST_UNSNT As Integer = 6       'リスト CO済み未取得
    Public Const ASP_LST_FNENT As Integer = 7       'リスト FIX

    ''//========================================================================
    ''// C++Mainprogが扱う構造体を移植
    ''//========================================================================
    ''//----------------------------------------------------
    ''// JWNET探しの最大パラメータ
    ''//----------------------------------------------------
    Public Structure JwnetFindData
        Dim sMDate_S As String
        Dim sMDate_E As String
        Dim dcMNo_S As Decimal
        Dim dcMNo_E As Decimal
        Dim sT1Date_S As String
        Dim sT1Date_E As String
        Dim sT2Date_S As String
        Dim sT2Date_E As String
        Dim sT3Date_S As String
        Dim sT3Date_E As String
        Dim sT4Date_S As String
        Dim sT4Date_E As String
        Dim sT5Date_S As String
        Dim sT5Date_E As String
        Dim sSDate_S As String
        Dim sSDate_E As String
        Dim sSSDate_S As String
        Dim sSSDate_E As String
        Dim sLastDay_S As String
        Dim sLastDay_E As String
        Dim iHCode As Integer
        Dim iHJCode As Integer
        Dim sHJName As String
        Dim iT1Code As Integer
        Dim iT2Code As Integer
        Dim iT3Code As Integer
        Dim iT4Code As Integer
        Dim iT5Code As Integer
        Dim iSCode As Integer
        Dim iSJCode As Integer
        Dim iKind As Integer
        Dim iName As Integer
        Dim iCoCode As Integer
        Dim iShCode As Integer
        Dim iManiKind As Integer
        Dim bManiKind As Boolean
        '//▼▼▼▼▼▼　★業者拡張　業者区分
        Public Sub Init()
            sMDate_S = ""   '交付年月日（期間）
            sMDate_E = ""
            dcMNo_S = Nothing 'マニフェスト番号（期間）
            dcMNo_E = Nothing
            sT1Date_S = ""  '１次運搬者処理日（期間）
            sT1Date_E = ""
            sT2Date_S = ""  '２次運搬者処理日（期間）
            sT2Date_E = ""
            sT3Date_S = ""  '３次運搬者処理日（期間）
            sT3Date_E = ""
            sT4Date_S = ""  '４次運搬者処理日（期間）
            sT4Date_E = ""
            sT5Date_S = ""  '５次運搬者処理日（期間）
            sT5Date_E = ""
            sSDate_S = ""   '処分年月日（期間）
            sSDate_E = ""
            sSSDate_S = ""  '処分終了年月日（期間）
            sSSDate_E = ""
            sLastDay_S = "" '最終処分又は委託月日（期間）
            sLastDay_E = ""
            iHCode = Nothing  '排出事業者名
            iHJCode = Nothing
            sHJName = ""  '排出事業者名
            iT1Code = Nothing '１次運搬者
            iT2Code = Nothing '２次運搬者
            iT3Code = Nothing '３次運搬者
            iT4Code = Nothing '４次運搬者
            iT5Code = Nothing '５次運搬者
            iSCode = Nothing '処分受託者
            iSJCode = Nothing  '処分の場所番号 追加 2017/06/28
            iKind = Nothing   '廃棄物種類
            iName = Nothing   '詳細区分
            iCoCode = Nothing '積替場所
            iShCode = Nothing '保管場所
            iManiKind = Nothing  'マニフェストの種類
            bManiKind = True
        End Sub
        '//▲▲▲▲▲▲
    End Structure
    ''//----------------------------------------------------
    ''// MANIAGRE動作構造体
    ''//----------------------------------------------------
    Public Structure JwnetAgre
        Dim sEdi As String       '自分の業者番号
        Dim sPas As String       '自分のパスワード
        Dim sLno As String       '最終加盟店番号
        Dim sFno As String       '最初の加盟店番号
        Dim sMno As String       'マニフェスト番号
        Dim sKno As String       '業者番号
        Dim sAgr As String       '１：解除　０：加入
    End Structure
    ''//----------------------------------------------------
    ''// MANIFEST動作構造体
    ''//----------------------------------------------------
    Public Structure JwnetD25
        Dim sEdi As String       '自分の業者番号
        Dim sPas As String       '自分のパスワード
        Dim sLno As String       '最終加盟店番号
        Dim sFno As String       '最初の加盟店番号
        Dim sMani As String       'マニフェスト番号
    End Structure
    ''//----------------------------------------------------
    ''// マニフェストデータの転送動作構造体
    ''//----------------------------------------------------
    Public Structure JwnetTrans
        Dim sEdi As String       '自分の業者番号
        Dim sPas As String       '自分のパスワード
        Dim sLno As String       '最終加盟店番号
        Dim sFno As String       '最初の加盟店番号
        Dim iComp As Integer     '比較データ数
        Dim sFrom As String    '開始番号
        Dim sTo As String       '終了番号
        Dim iCsv06 As Integer    'ＣＳＶ　番号６から
        Dim iCsv07 As Integer
        Dim iCsv08 As Integer
        Dim iCsv09 As Integer
        Dim iCsv10 As Integer
        Dim iCsv11 As Integer
        Dim iCsv12 As Integer
        Dim iCsv13 As Integer
        Dim iCsv14 As Integer
        Dim iCsv15 As Integer
        Dim iCsv16 As Integer
        Dim iCsv17 As Integer
        Dim iCsv18 As Integer
    End Structure
    ''//========================================================================
    ''// 追加定数定義群
    ''//========================================================================
    Public Shared Function SystemTitle(ByVal iKbn As Integer) As String

        Dim sStr As String
        sStr = ""

        ' For the three known modes the result is a full-width dash, the application title from
        ' My.Application.Info and a bracketed mode label; ASP_DEVP, for example, gives "－" & title
        ' & "＜試験中＞".
        Select Case iKbn
            Case ASP_USER
                sStr = "－" & My.Application.Info.Title & "＜運用中＞"
            Case ASP_DEVP
                sStr = "－" & My.Application.Info.Title & "＜試験中＞"
            Case ASP_DEMO
                sStr = "－" & My.Application.Info.Title & "＜デモ中＞"
            ' An unknown mode gives "" rather than the dash and title alone, so callers can append
            ' the result without checking the mode first.
            Case Else
                sStr = ""
        End Select

        Return sStr

    End Function
    ''' <summary>
    ''' Returns the same bracketed labels as SystemTitle without the dash and title, so for each of
    ''' the three known codes SystemTitle(k) equals "－" &amp; title &amp; SystemKbn(k), and both
    ''' functions return "" for every other code.
    ''' </summary>
    Public Shared Function SystemKbn(ByVal iKbn As Integer) As String

        Dim sStr As String
        sStr = ""

        Select Case iKbn
            Case ASP_USER
                sStr = "＜運用中＞"
            Case ASP_DEVP
                sStr = "＜試験中＞"
            Case ASP_DEMO
                sStr = "＜デモ中＞"
            Case Else
                sStr = ""
        End Select

        Return sStr

    End Function

    ''' <summary>
    ''' True only when SANPAI exactly equals "NCS" or "RALBETO". If the variable is unset, VB string
    ''' equality treats Nothing as "", and "" matches neither value, so the result is False. The
    ''' environment is queried again on every call.
    ''' </summary>
    Public Shared Function SystemIsRalbetoOrNcs() As Boolean

        Dim bln As Boolean
        bln = False

        Dim sStr As String = CSmsdb.GetEnvironmentVariable(ENV_SANPAI)
        If sStr = ENV_VALNCS OrElse sStr = ENV_VALSMS Then
            bln = True
        Else
            bln = False
        End If
        Return bln

    End Function

    ''' <summary>
    ''' Matches only ENV_VALSMS. SystemIsRalbetoOrNcs is true whenever this or SystemIsNcs is true.
    ''' </summary>
    Public Shared Function SystemIsRalbeto() As Boolean

        Dim bln As Boolean
        bln = False

        Dim sStr As String = CSmsdb.GetEnvironmentVariable(ENV_SANPAI)
        If sStr = ENV_VALSMS Then bln = True

        Return bln

    End Function

    ''' <summary>
    ''' Mirrors SystemIsRalbeto but matches only ENV_VALNCS. For any single value read, at most one
    ''' of the two functions can be True, since no string equals both constants.
    ''' </summary>
    Public Shared Function SystemIsNcs() As Boolean

        Dim bln As Boolean
        bln = False

        Dim sStr As String = CSmsdb.GetEnvironmentVariable(ENV_SANPAI)
        If sStr = ENV_VALNCS Then bln = True

        Return bln

    End Function


    ''' <summary>
    ''' Reads RALBETO_USER, which is a separate variable from SANPAI, so this result is independent
    ''' of the three checks above.
    ''' </summary>
    Public Shared Function SystemIsRalbetoUser() As Boolean

        Dim bln As Boolean
        bln = False

        Dim sStr As String = CSmsdb.GetEnvironmentVariable("RALBETO_USER")
        ' Only an exact match with the fixed literal gives True; in VB string comparison Nothing
        ' equals "", and neither equals the literal, so an unset or empty variable yields False.
        If sStr = "QWERT" Then bln = True

        Return bln

    End Function

End Class
