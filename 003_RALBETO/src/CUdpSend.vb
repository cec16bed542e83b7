' Maps numeric program identifiers to display titles, installer base names and process names, maps
' process names back to identifiers, and notifies other programs either by posting private window
' messages or by sending tab-separated text as UDP datagrams. Send is the common path. When iSelf
' is 1, or the machine reports no network, it hands the message to SendLocal_, which stores it in
' the m_ fields and lets EnumWindows call EnumWin_ for each top-level window. Otherwise it formats
' the text, and SendStr_ sends it to Address after SetPort_ rereads the port file. SendPopup
' writes to SendStr_ directly, and SendProc ends with StartEnd_, which posts only to the window
' found by class name. The long constant lists hold the program, message and table numbers that
' both ends of these notices must agree on, and because the pending window message lives in
' instance fields, one instance handles one local broadcast at a time.
Option Explicit On
Imports System.IO
Imports System.Text

Public Class CUdpSend
    ''' <summary>
    ''' A custom .NET date pattern: four-digit year, then two-digit month and day. In a .NET format
    ''' string each slash stands for the culture's date separator, not a literal slash, so a culture
    ''' with another separator changes the output unless the invariant culture is passed.
    ''' </summary>
    Public Const YMD As String = "yyyy/MM/dd"

    ''' <summary>
    ''' The ID_ constants from here to ID_TEST are powers of two, so several programs can be held in
    ''' one Integer with Or and tested with And; no constant here takes 512. Title, Msi and GetOnly
    ''' match one value at a time with Select Case, so a combined mask such as 3 (ID_1_RO Or
    ''' ID_KING) gives them an empty string.
    ''' </summary>
    Public Const ID_1_RO As Integer = 1
    Public Const ID_KING As Integer = 2
    Public Const ID_4_RO As Integer = 4
    Public Const ID_CONT As Integer = 8
    Public Const ID_OCAR As Integer = 16
    Public Const ID_RACT As Integer = 32
    Public Const ID_HIMO As Integer = 64
    Public Const ID_BACK As Integer = 128
    Public Const ID_POLL As Integer = 256
    Public Const ID_SWEB As Integer = 1024        '                               :スマホ版WEBセット(from 2008/2/12)
    Public Const ID_CUSM As Integer = 2048        '                               :保守機能
    Public Const ID_STOK As Integer = 4096        '                               :在庫
    Public Const ID_MAGN As Integer = 8192        '                               :粗利原価
    Public Const ID_DIHT As Integer = 16384       '                               :スケール処理日誌
    Public Const ID_ESTM As Integer = 32768       '                               :見積もり(from 2012/11/5)
    Public Const ID_SYNO As Integer = 65536       '                               :伝票番号統合管理(from 2014/10/21)
    Public Const ID_1ROL As Integer = 131072      '                               :イチローライト
    Public Const ID_REV_31 As Integer = 262144    '                               :プレスケール(閉局中)
    Public Const ID_HANA As Integer = 524288      '                               :一廃花子(from 2015/12/17)
    Public Const ID_SMSM As Integer = 1048576     '                               :SMS管理(from 2006/9/28)
    Public Const ID_DEVP As Integer = 2097152     '                               :開発
    Public Const ID_SYSM As Integer = 4194304     '                               :システムコントロール(from 2018/3/7)
    Public Const ID_BOOK As Integer = 8388608     '                               :台帳処理業者帳簿(from 2019/4/4)
    Public Const ID_VIEW As Integer = 16777216    '                               :車両許可番号(from 2019/12/12)
    Public Const ID_KANE As Integer = 33554432
    Public Const ID_PERF As Integer = 67108864    '                               :実績表(拡張)(from 2022/10/26)
    Public Const ID_SOJI As Integer = 134217728   '                               :ソージロー(from 2023/5/11)
    ''' <summary>
    ''' ID_REV_01 to ID_REV_04 are 2^28, 2^29 and 2^30, the highest positive bits of a 32-bit
    ''' Integer.
    ''' </summary>
    Public Const ID_REV_01 As Integer = 268435456
    Public Const ID_REV_02 As Integer = 536870912
    Public Const ID_REV_04 As Integer = 1073741824
    ''' <summary>
    ''' &amp;H80000000 written as an Integer is the sign bit, value -2147483648, so any mask holding
    ''' it is negative; test it with And rather than with a greater-than comparison.
    ''' </summary>
    Public Const ID_REV_08 As Integer = &H80000000
    Public Const ID_TEST As Integer = &H80000000  '                               :SMSTEST/テストプログラム専用

    ''' <summary>
    ''' From here the IDs are ordinary numbers, not single bits, so each names one program and
    ''' cannot be mixed into a bit mask: 801 is 512 + 256 + 32 + 1, which And tests would read as
    ''' ID_1_RO, ID_RACT and ID_POLL together.
    ''' </summary>
    Public Const ID_COMSRV As Integer = 801       '                               :シリアル通信サーバー 'RALBETO(from 2008/4/3)
    Public Const ID_ZPBACK As Integer = 806       '                               :バックアップ(*.zip)
    Public Const ID_7ZBACK As Integer = 808       '                               :バックアップ(7zip)
    Public Const ID_CLDSET As Integer = 811       '                               :クラウドセットアップ
    Public Const ID_REGIST As Integer = 816       '                               :釣銭機システム
    Public Const ID_TXPN As Integer = 821         '                               :タクシー
    Public Const ID_IZUM As Integer = 826
    Public Const ID_OCTP As Integer = 831
    Public Const ID_RECV As Integer = 836         '                               :受信管理
    Public Const ID_KUMN As Integer = 841
    Public Const ID_KHANDY As Integer = 846       '                               :KH-Handy
    Public Const ID_SMSCD As Integer = 851        '                               :F5Dよりsmscode
    Public Const ID_KUMKE As Integer = 856
    Public Const ID_KANPO As Integer = 861        '                               :観光ねっと
    Public Const ID_MSIDL As Integer = 866        '                               :MSIダウンローダー(from 2009/5/21)
    Public Const ID_SBILL As Integer = 871        '                               :産廃請求(from 2021/3/23)
    Public Const ID_USWK As Integer = 876         '                               :牛若丸実績(from 2022/3/24)
    Public Const ID_RCPT As Integer = 881         '                               :レシート(from 2019/9/25)
    Public Const ID_TORI As Integer = 886
    Public Const ID_SCAT As Integer = 891         '                               :(from 2021/3/2)
    Public Const ID_DSAT As Integer = 896
    Public Const ID_SALC As Integer = 901         '                               :寒冷地方
    Public Const ID_Rev9 As Integer = 911
    Public Const ID_Rev8 As Integer = 916
    Public Const ID_HAND As Integer = 921         '                               :受渡書(from 2019/9/25)
    Public Const ID_DST2 As Integer = 926
    Public Const ID_UDDB As Integer = 931         '                               :UDPデータベース(from 2012/11/23)

    ''' <summary>
    ''' Another plain-number block, starting at 2201. These values can equal numbers in the message
    ''' tables below; KM_Car is also 2201, for example, so a number alone does not say which table
    ''' it belongs to.
    ''' </summary>
    Public Const ID_CMNU As Integer = 2201
    Public Const ID_IFCT As Integer = 2211        '                               :感染性契約書(from 2022/11/30) 
    Public Const ID_ASAH As Integer = 2221        '                               :(from 2023/1/17) 
    Public Const ID_ECOK As Integer = 2231
    Public Const ID_DYKN As Integer = 2241
    Public Const ID_TRMT As Integer = 2251
    Public Const ID_SYMC As Integer = 2261
    Public Const ID_KITA As Integer = 2271
    Public Const ID_AICH As Integer = 2281        '                               :(from 2020/4/x)
    Public Const ID_SIUL As Integer = 2291

    Public Const ID_CUST As Integer = 2301        '                               :カスタムプロジェクト


    ''' <summary>
    ''' SL_ values are lowercase fragments. IDbyLike lowercases its input before searching for the
    ''' ones it tests, so a fragment with an uppercase letter could never match.
    ''' </summary>
    Public Const SL_1_RO As String = "ichiro"
    Public Const SL_KING As String = "king"
    Public Const SL_4_RO As String = "shiro"
    Public Const SL_CONT As String = "tainer"
    Public Const SL_OCAR As String = "ordercar"
    Public Const SL_RACT As String = "tract"
    Public Const SL_HIMO As String = "trelat"
    Public Const SL_BACK As String = "sendb"
    Public Const SL_POLL As String = "dojo"
    Public Const SL_HAND As String = "handov"
    Public Const SL_SWEB As String = "paiweb"

    Public Const SL_MENU As String = "bmenu"
    Public Const SL_STOK As String = "stock"
    Public Const SL_MAGN As String = "arari"
    Public Const SL_DIHT As String = "scale"
    Public Const SL_ESTM As String = "estim"
    Public Const SL_HANA As String = "hanako"
    Public Const SL_IFCT As String = "infect"
    Public Const SL_SMSM As String = "smsmanage"
    Public Const SL_DEVP As String = "dev"
    Public Const SL_SYSM As String = "sysmanage"
    Public Const SL_BOOK As String = "ichiroxls"
    Public Const SL_VIEW As String = "viewcar"
    Public Const SL_SOJI As String = "sojiro"
    Public Const SL_CUSM As String = "custmanage"
    Public Const SL_COMS As String = "commserv"
    Public Const SL_BAKZ As String = "backzip"
    Public Const SL_CDSP As String = "cloudset"
    Public Const SL_RGST As String = "register"
    Public Const SL_MSDL As String = "msidown"
    Public Const SL_SBILL As String = "paibill"
    Public Const SL_USWK As String = "bushiwaka"

    ''' <summary>
    ''' SR_ values are full names compared whole. GetOnly turns an ID into one, and IDbyReal turns
    ''' it back; for every ID that GetOnly lists, IDbyReal returns the same ID. That round trip
    ''' depends on no two SR_ names being equal.
    ''' </summary>
    Public Const SR_1_RO As String = "Ichiro"
    Public Const SR_KING As String = "King"
    Public Const SR_4_RO As String = "Shiro"
    Public Const SR_CONT As String = "Container"
    Public Const SR_OCAR As String = "OrderCar"
    Public Const SR_RACT As String = "Contract"
    Public Const SR_HIMO As String = "ManifestRelation"
    Public Const SR_BACK As String = "SendBack"
    Public Const SR_POLL As String = "DojoKanrihyo"
    Public Const SR_HAND As String = "HandOver"

    Public Const SR_SWEB As String = "SanpaiWEB" '          :スマホ版WEB

    Public Const SR_STOK As String = "Stock"
    Public Const SR_MAGN As String = "Arari"
    Public Const SR_ESTM As String = "Estimate"
    Public Const SR_SYNO As String = "SyncNumber"
    Public Const SR_1ROL As String = "IchiroL"
    Public Const SR_HANA As String = "Hanako"
    Public Const SR_SMSM As String = "RalbetoManage"
    Public Const SR_DEVP As String = "Dev"
    Public Const SR_SYSM As String = "BSysManage"
    Public Const SR_BOOK As String = "IchiroXls"
    Public Const SR_VIEW As String = "BViewCar"
    Public Const SR_KANE As String = "Renroza"
    Public Const SR_PERF As String = "BPerformEx"
    Public Const SR_SOJI As String = "Sojiro"

    Public Const SR_CUSM As String = "CustManage"
    Public Const SR_COMS As String = "RALBETOCommServer"
    Public Const SR_BAKZ As String = "BBackZip"
    ''' <summary>
    ''' From a name, only IDbyReal reaches ID_7ZBACK. IDbyLike finds SL_BAKZ inside this name and
    ''' returns ID_ZPBACK.
    ''' </summary>
    Public Const SR_BK7Z As String = "B7BackZip"
    Public Const SR_CDSP As String = "BCloudSetup"
    Public Const SR_RGST As String = "Register"
    Public Const SR_MSDL As String = "BMsiDown"
    Public Const SR_SBILL As String = "SanpaiBill"
    Public Const SR_IFCT As String = "Infect"
    Public Const SR_ASAH As String = "BMidano"
    Public Const SR_ECOK As String = "BQuarotor"
    Public Const SR_USWK As String = "BUshiwaka"
    Public Const SR_SCAT As String = "BScaleFree"

    Public Const SR_DYKN As String = "BEvveno"
    Public Const SR_SYMC As String = "BSyomon"
    Public Const SR_KITA As String = "BRendania"
    Public Const SR_AICH As String = "BWeldeVio"
    Public Const SR_SINK As String = "BScaleUtls"
    Public Const SR_CUST As String = "BCustom"

    ' master welcome.php
    Public Const SA_SANPAI As String = "https://www.wasteportal.example/"
    ' master useraccount.php
    Public Const SA_ACCOUNT As String = "https://www.wasteportal.example/useraccount.php"
    ' master userlicense.php
    Public Const SA_LICENS As String = "https://www.wasteportal.example/userlicense.php"
    ' master history
    Public Const SA_HIST As String = "https://www3.wasteportal.example/Members_portal/Members/hist/"

    ''' <summary>
    ''' Connection settings for a file server, kept as class constants: host, account, password and
    ''' SS_VER, a folder-style version label.
    ''' </summary>
    Public Const SS_HOST As String = "ftp.vendor.example"
    Public Const SS_USER As String = "admin"
    Public Const SS_PASS As String = "<FTP_PASSWORD>"
    Public Const SS_VER As String = "v10"

    ''' <summary>
    ''' SendProc passes this value to Thread.Sleep, so it also sets a 10 ms pause before the
    ''' listener process is started; changing it changes that delay.
    ''' </summary>
    Public Const N_VERSION As Integer = 10

    Public Const MSI_HOST As String = "ftp.vendor-cloud.example"
    Public Const MSI_USER As String = "admin"
    Public Const MSI_PASS As String = "<MSI_FTP_PASSWORD>"
    Public Const MSI_WEBDIR_v10 As String = "/html/Files_Folder/v10"
    Private S_IP As String = "224.168.1.1"
    ''' <summary>
    ''' Destination UDP port. It is 11000 until SetPort_ reads a positive number from the port file.
    ''' SetPort_ only ever overwrites it with a file value and never restores 11000, so once set,
    ''' the value holds for this instance even if the file later disappears.
    ''' </summary>
    Private m_iPort As Integer = 11000 '125
    ''' <summary>
    ''' The address that SendStr sends to: the multicast group above unless a caller points it
    ''' elsewhere (a run or test on one machine sets 127.0.0.1).
    ''' </summary>
    Public Property Address() As String
        Get
            Return S_IP
        End Get
        Set(ByVal value As String)
            ' No check is made here. A string that IPAddress.Parse rejects is only found when
            ' SendStr_ runs, where the exception is caught and the datagram is dropped without
            ' notice.
            S_IP = value
        End Set
    End Property
    'Windowsメッセージ(イチロー側に通達)
    Public Const WM_USER As Integer = 1024
    ''' <summary>
    ''' WM_USER is 1024 (0x0400), the first message number Windows leaves for a window class's own
    ''' use. Each UM_ value is WM_USER plus an offset, and every program that posts or handles these
    ''' messages must use the same offsets.
    ''' </summary>
    Public Const UM_SCALE As Integer = (WM_USER + 4371)        :'スケール処理完了      :5395
    Public Const UM_4RO_SEND As Integer = (WM_USER + 4376)     :'シロー送信完了        :5400
    ''' <summary>
    ''' UM_STARTEND is posted by StartEnd_ straight to the listener window and is sent by SendSelf
    ''' through Send.
    ''' </summary>
    Public Const UM_STARTEND As Integer = (WM_USER + 4801)     :'連携状況発信          :5825
    ''' <summary>
    ''' 1024 + 4806 = 5830.
    ''' </summary>
    Public Const UM_INSTALLED As Integer = (WM_USER + 4806)    :'インストール(アンインストール)完了 
    ''' <summary>
    ''' 1024 + 4811 = 5835.
    ''' </summary>
    Public Const UM_DESIRE As Integer = (WM_USER + 4811)       :'インストール済みソフト(本運用以外)の起動
    ''' <summary>
    ''' SendChange uses it with the changed code. SendXml uses it with iSelf 1, forcing a local
    ''' post, and the code field set to 0.
    ''' </summary>
    Public Const UM_LASTCODE As Integer = (WM_USER + 2001)     :'コードマスタが変更された場合の通知：3025
    ''' <summary>
    ''' SendDel uses it, routed by Send like SendChange.
    ''' </summary>
    Public Const UM_DELCODE As Integer = (WM_USER + 2003)      :'コードマスタで削除した場合の通知  ：3027
    Public Const UM_COUPLEDONE As Integer = (WM_USER + 2011)   :'コード取り込み完了の通知（PostMessage_）   ：3035
    Public Const UM_SAVEDONE As Integer = (WM_USER + 2013)     :'伝票保存完了の通知              :3037
    Public Const UM_DELEDONE As Integer = (WM_USER + 2014)     :'伝票削除完了の通知              :3038
    Public Const UM_CHANGESTAY As Integer = (WM_USER + 2015)   :'常駐している自ソフトのコードマスタが変更された場合の通知：3039
    Public Const UM_BCUSTMP As Integer = (WM_USER + 2017)      :'排出事業者マスタのコード化マップの渡し：3041
    Public Const UM_BOOTING As Integer = (WM_USER + 2021)      :'起動中                      :3045
    Public Const UM_SAVTRANS As Integer = (WM_USER + 2023)     :'伝票保存の起動                  :3047
    Public Const UM_STOPSOUND As Integer = (WM_USER + 2026)    :'音を止める                    :3050
    Public Const UM_BATBOOT As Integer = (WM_USER + 2031)      :'フリーバッテリー起動の呼吸（最初から条件設定して起動に使用）：3055
    Public Const UM_SYNCDONE As Integer = (WM_USER + 2036)     :'フリーバッテリー同期完了              :3060
    Public Const UM_REFINE As Integer = (WM_USER + 2041)       :'センターが終了後に端末管理でリファインした通知   :3065
    Public Const UM_HREADED As Integer = (WM_USER + 2051)      :'ヘッダーの読み込み完了後再検索処理          :3075
    Public Const UM_HUPDATE As Integer = (WM_USER + 2056)      :'ヘッダーを更新後完了を明示的に知らせる     :3080
    Public Const UM_HINSERT As Integer = (WM_USER + 2061)      :'ヘッダーを新しく登録した場合         :3085
    Public Const UM_HDELETE As Integer = (WM_USER + 2066)      :'ヘッダーを削除した場合            :3090
    Public Const UM_BILLING As Integer = (WM_USER + 2101)      :'請求書印字契機                :3125
    ''' <summary>
    ''' 1024 + 3001 = 4025.
    ''' </summary>
    Public Const UM_SNAPSHOT As Integer = (WM_USER + 3001)     :'スナップショットに向けてのキック：EDIT_ITEM_CLASSからSKScreenCopy_.Form1
    Public Const UM_SNAPSAVE As Integer = (WM_USER + 3011)     :'保存した旨を相手に伝える        :4035
    Public Const UM_READER As Integer = (WM_USER + 3101)       :'読み込み完了                  :4125
    Public Const UM_CONPRICE As Integer = (WM_USER + 3151)     :'Contリース料金に再計算          :4175
    Public Const UM_LAUREL As Integer = (WM_USER + 3201)       :'月極請求に再計算 2024/1/14    :4225

    'RALBETOCommServer
    Public Const UM_ALOHA_TEL As Integer = (WM_USER + 5001)   'New TEL
    ''' <summary>
    ''' The UM_ALOHA_ numbers use the same base: 1024 + 5005 = 6029 here, and 1024 + 5001 = 6025 for
    ''' the message above it.
    ''' </summary>
    Public Const UM_ALOHA_CUT As Integer = (WM_USER + 5005)   'TEL Cut
    Public Const UM_ALOHA_HOOK As Integer = (WM_USER + 5011)  'New HOOK
    ''' <summary>
    ''' 1024 + 5016 = 6040.
    ''' </summary>
    Public Const UM_ALOHA_RESPONSE As Integer = (WM_USER + 5016)  'レスポンスしてもらいたい

    ''' <summary>
    ''' 1024 + 7001 = 8025. This class never posts it as a window message; SendPopup writes it as
    ''' the second tab-separated field of its datagram.
    ''' </summary>
    Public Const UM_POPUP As Integer = (WM_USER + 7001)   'ポップアップを出して下さい

    ''' <summary>
    ''' AM_ values are small plain numbers with no WM_USER base. Used as message numbers they would
    ''' fall below 1024, the range Windows keeps for its own messages.
    ''' </summary>
    Public Const AM_Boot As Integer = 11                       '             :活性化 
    Public Const AM_Close As Integer = 16                      '             :終了
    Public Const AM_Stand As Integer = 21                      '             :最小化
    Public Const AM_GoodHist As Integer = 101                  '             :品名履歴の再取得

    'イチロー
    Public Const IM_DefXml As Integer = 1001                   '             :最も基本的な内容
    ''' <summary>
    ''' The IM_ table numbers step by five from IM_M01 at 1011. Values between the steps, such as
    ''' IM_M03no at 1023 and IM_M131 at 1053, sit just after the entry they follow.
    ''' </summary>
    Public Const IM_M01 As Integer = 1011                      '             :M01顧客マスタ
    Public Const IM_M02 As Integer = 1016                      '             :M02拠点マスタ
    Public Const IM_M03 As Integer = 1021                      '             :M03品名マスタ
    Public Const IM_M03no As Integer = 1023
    Public Const IM_M04 As Integer = 1026                      '             :M04運賃マスタ
    Public Const IM_M05 As Integer = 1031                      '             :M05車両マスタ
    Public Const IM_M06 As Integer = 1036                      '             :M06運搬先マスタ
    Public Const IM_M06no As Integer = 1038
    Public Const IM_M101 As Integer = 1041                     '             :M101品目マスタ                    
    Public Const IM_M102 As Integer = 1046                     '             :M102処理マスタ
    Public Const IM_M13 As Integer = 1051                      '             :M13種類マスタ
    Public Const IM_M131 As Integer = 1053                     '             :更新日時取得
    Public Const IM_M17 As Integer = 1056                      '             :M17地区マスタ
    Public Const IM_M11 As Integer = 1061                      '             :M11中間業者マスタ
    Public Const IM_M19 As Integer = 1066                      '             :M19中間フリー
    Public Const IM_M10 As Integer = 1071                      '             :M10廃棄物マスタ
    Public Const IM_M14 As Integer = 1076                      '             :M14ロスマスタ

    ''' <summary>
    ''' From here the IM_ values are WM_USER offsets. They run from 1024 + 77 = 1101 up to
    ''' IM_MsdataKind at 1024 + 312 = 1336, which keeps them above IM_M14 (1076) and below the KM_
    ''' block starting at 2001.
    ''' </summary>
    Public Const IM_NJ_CNT As Integer = (WM_USER + 77)         '             :飲酒チェック    :1097+4=1101 'Night Jinji Check
    Public Const IM_NonStop As Integer = (WM_USER + 87)        '             :同期軸
    Public Const IM_Trans As Integer = (WM_USER + 92)          '             :Hs出力で領域変更
    Public Const IM_Construct As Integer = (WM_USER + 97)      '             :建設土壌判定

    ''' <summary>
    ''' 1024 + 177 = 1201.
    ''' </summary>
    Public Const IM_MSDATA As Integer = (WM_USER + 177)        '             :uniq_numの取得

    Public Const IM_Tac_kind As Integer = (WM_USER + 187)      '             :種類マスタ取得で使われる
    Public Const IM_tac_kbn As Integer = (WM_USER + 192)       '             :伝票区分：Tac_kbn
    Public Const IM_Jizen_h As Integer = (WM_USER + 277)       '             :事前ヘッダーの更新を連動
    Public Const IM_Jizen_d As Integer = (WM_USER + 282)       '             :事前明細の更新を連動
    ''' <summary>
    ''' 1024 + 287 = 1311, between IM_Jizen_d (1306) and IM_Mcntd (1316).
    ''' </summary>
    Public Const IM_Mcnt As Integer = (WM_USER + 287)          '             :事前明細の更新を連動
    Public Const IM_Mcntd As Integer = (WM_USER + 292)         '             :事前明細削除で連動
    Public Const IM_M01tanto As Integer = (WM_USER + 297)      '             :M01の担当者ソートを更新するため
    Public Const IM_M05tanto As Integer = (WM_USER + 302)      '             :M05の担当者更新での連動を連動
    Public Const IM_Mskind_Ssvalue As Integer = (WM_USER + 307)    '         :システムコントロールでのコード面への連動
    Public Const IM_MsdataKind As Integer = (WM_USER + 312)    '             :マスタデータ処理種別(廃棄物流を基にフリーバッテリー)

    'キング
    Public Const KM_DefXml As Integer = 2001                   '             :最も基本的な処理
    ''' <summary>
    ''' KM_ numbers occupy the 2000s in steps of five, with gaps between subject groups (2151 to
    ''' 2161, 2251 to 2301). KM_ITEM, further on, sits apart at 2801.
    ''' </summary>
    Public Const KM_Bumon As Integer = 2011                    '             :部門

    Public Const KM_Tanto As Integer = 2016                    '             :M15担当者マスタ
    Public Const KM_Unit As Integer = 2021                     '             :単位マスタ

    Public Const KM_Bcustm As Integer = 2026                   '             :B-Customマスタ
    Public Const KM_Bcustp As Integer = 2031                   '             :B-Custom名マスタ

    Public Const KM_Bunrui As Integer = 2036                   '             :分析分類マスタ
    Public Const KM_BunruL As Integer = 2041                   '             :分析分類ロスマスタ
    Public Const KM_Shouhin As Integer = 2046                  '             :商品マスタ
    Public Const KM_Kaisya As Integer = 2051                   '             :会社マスタ
    Public Const KM_KaisyaX As Integer = 2056                  '             :会社マスタ
    Public Const KM_Gyousyu As Integer = 2101                  '             :業種大分類

    Public Const KM_Tiiki As Integer = 2106                    '             :地域マスタ

    Public Const KM_TikZip As Integer = 2111                   '             :地域郵便番号マスタ
    Public Const KM_SumCode As Integer = 2116                  '             :集計番号マスタ
    Public Const KM_Kubun As Integer = 2121                    '             :K90区分コードマスタ

    Public Const KM_Bank As Integer = 2126                     '             :銀行マスタ
    Public Const KM_BankBr As Integer = 2131
    Public Const KM_BankKz As Integer = 2136
    Public Const KM_BankFr As Integer = 2141
    Public Const KM_Kamoku As Integer = 2146                   '             :科目コードマスタ
    Public Const KM_Tax As Integer = 2151                      '             :消費税マスタ

    Public Const KM_Keiro As Integer = 2161                    '             :経路マスタ
    Public Const KM_Kanri As Integer = 2166                    '             :管理表コードマスタ

    Public Const KM_Course As Integer = 2171                   '             :コースマスタ
    Public Const KM_CourseMei As Integer = 2173                '             :Ｃマスタ名称
    Public Const KM_Hind As Integer = 2176                     '             :比重種類マスタ
    Public Const KM_SeiDate As Integer = 2181                  '             :請求処理日付マスタ

    Public Const KM_Car As Integer = 2201                      '             :車庫マスタ、Carレコード+AutoIncrement(kumanote2011)
    ''' <summary>
    ''' 2202 breaks the five-step pattern, sitting directly after KM_Car.
    ''' </summary>
    Public Const KM_CarA As Integer = 2202                     '             :auto_cnt+Carレコード(kumanote2011)
    Public Const KM_Carkind As Integer = 2206                  '             :Carkindレコード構造(kumanote2011)
    Public Const KM_Person As Integer = 2211                   '             :担当者
    Public Const KM_Menu As Integer = 2216                     '             :メニュー                          
    Public Const KM_Certif As Integer = 2221                   '             :委託証明書
    Public Const KM_Waste As Integer = 2226                    '             :廃棄物流
    Public Const KM_CourseMod As Integer = 2231                '             :コースマスタ(運賃計算)
    Public Const KM_WasteIns As Integer = 2236                 '             :廃棄物流無視動作(構造体を利用)
    Public Const KM_BankCol As Integer = 2241                  '             :銀行マスタ(口座確認)
    Public Const KM_Base As Integer = 2246                     '             :営業所マスタ(_11_xxx[3]確認)
    Public Const KM_Yard As Integer = 2251                     '             :yardマスタ(nocache用)

    Public Const KM_LogoRTF As Integer = 2301                      '             :ロゴRTF
    Public Const KM_SaleSave As Integer = 2311                     '             :売上保存
    Public Const KM_Deposit As Integer = 2316                      '             :補償金預り金
    Public Const KM_Contract As Integer = 2321                      '             :リース契約書
    Public Const KM_Monthly As Integer = 2326                      '             :月極
    Public Const KM_Prepaid As Integer = 2331                      '             :プリペイド
    Public Const KM_UnCollect As Integer = 2336                      '             :未回収
    Public Const KM_RowSort As Integer = 2341                      '             :行規定 ラインで保存する

    'CustManage
    Public Const KM_ITEM As Integer = 2801                     '             :汎用テーブル

    'シロー
    Public Const SM_DefXml As Integer = 3001                   '             :最も基本的な処理
    ''' <summary>
    ''' SM_ numbers fill the 3000s; SM_Scale at 3101 and SM_OcTrans at 3201 start new hundreds after
    ''' the earlier entries.
    ''' </summary>
    Public Const SM_PrnXml As Integer = 3006                   '             :イチローのプリンタ
    Public Const SM_Place As Integer = 3011                    '             :拠点マスタ
    Public Const SM_PlacL As Integer = 3016                    '             :統合拠点マスタ
    Public Const SM_Conv As Integer = 3021                     '             :コンバート
    Public Const SM_Easy As Integer = 3026                     '             :簡易入力
    Public Const SM_Reader As Integer = 3041                   '             :スマートフォンのアイコン変換で連動タイミングを自動的に捕捉
    Public Const SM_ReadGood As Integer = 3046                 '             :スマートフォンからの品名・商品辞書
    Public Const SM_Scale As Integer = 3101                    '             :スケール台帳
    Public Const SM_Tot As Integer = 3111                      '             :計量日報
    Public Const SM_Izumo As Integer = 3116
    Public Const SM_Kumamon As Integer = 3121
    Public Const SM_KumaKen As Integer = 3126
    Public Const SM_Disast As Integer = 3131                   '             :東北震災

    '受注配車
    Public Const SM_OcTrans As Integer = 3201                  '             :伝票移送

    ''' <summary>
    ''' These RM_ values are in the 4000s, while the contract RM_ values further down start at 9001,
    ''' so the RM_ prefix alone does not fix the range.
    ''' </summary>
    Public Const RM_COMPDATA As Integer = 4001
    Public Const RM_UPDATE As Integer = 4101
    Public Const RM_SAVE As Integer = 4102
    Public Const RM_MSDATA As Integer = 4901

    ''' <summary>
    ''' CM_ values run from 6001; 6101, 6201, 6301 and 6401 each open a separate group.
    ''' </summary>
    Public Const CM_CarXml As Integer = 6001                   '             :最も基本的な内容
    Public Const CM_Time As Integer = 6011                     '             :時間
    Public Const CM_Work As Integer = 6016                     '             :作業管理表
    Public Const CM_Bikou As Integer = 6021                    '             :備考
    Public Const CM_Howto As Integer = 6026                    '             :排出方法
    Public Const CM_Conv As Integer = 6031                     '             :中間業者系マスタ
    Public Const CM_ManiOut As Integer = 6036                  '             :マニフェストの区分（登録ありの処理区分）
    Public Const CM_BcustpMei As Integer = 6041                '             :備考マスタ
    Public Const CM_BcustpMeiOrder As Integer = 6046           '             :備考マスタ　並び変え
    Public Const CM_GoodsGroup As Integer = 6051               '             :品名製品群
    Public Const CM_AllocKind As Integer = 6056                '             :車種マスタ,分析表(車種)
    Public Const CM_OrderKind As Integer = 6061                '             :コース台帳からの車種区分
    Public Const CM_BRoute As Integer = 6066                   '             :ルート配車

    Public Const CM_Boot As Integer = 6101                     '             :受注配車の起動(ひも付けから)
    Public Const CM_Move As Integer = 6106                     '             :受注配車の起動(他の伝票から)
    Public Const CM_Save As Integer = 6111                     '             :受注配車の保存完了時
    Public Const CM_Round As Integer = 6116                    '             :集配車
    Public Const CM_OrderCar As Integer = 6121                 '             :共同使用

    Public Const CM_RouteAlloc As Integer = 6201               '             :ルート配車の回答
    Public Const CM_RouteTot As Integer = 6301                 '             :ルート配車の集計表
    Public Const CM_RouteCar As Integer = 6401                 '             :ルート配車の集計表

    'コンテナ
    Public Const TM_ContXml As Integer = 7001                  '             :最も基本的な処理
    ''' <summary>
    ''' TM_ values are in the 7000s.
    ''' </summary>
    Public Const TM_Kind As Integer = 7011                     '             :コンテナ種類
    Public Const TM_Cont As Integer = 7016                     '             :コンテナ台帳
    Public Const TM_Lease As Integer = 7021                    '             :コンテナレンタル内容

    '返送管理
    Public Const SB_Xml As Integer = 8001                      '             :最も基本的な処理
    ''' <summary>
    ''' SB_ values are in the 8000s; SB_Patn and SB_M05 are consecutive steps of five (8111, 8116).
    ''' </summary>
    Public Const SB_SendM As Integer = 8101                    '             :返送管理
    Public Const SB_Patn As Integer = 8111                    '              :返送先種別
    Public Const SB_M05 As Integer = 8116                    '              :返送先種別

    '契約書
    Public Const RM_RactXml As Integer = 9001                  '             :最も基本的な処理

    ''' <summary>
    ''' The contract RM_ values are in the 9000s. In each candidate pair, the Stand value ends in 1
    ''' and the Std value five above it ends in 6 (9111/9116, 9121/9126, 9131/9136).
    ''' </summary>
    Public Const RM_Construct As Integer = 9101                '             :PDFの生成を開始
    Public Const RM_GeneCont As Integer = 9106                 '             :締結済みを受け入れ
    Public Const RM_Stand_1 As Integer = 9111                  '             :候補を変換・商品登録
    Public Const RM_Std_1 As Integer = 9116                    '             :候補を更新
    Public Const RM_Stand_2 As Integer = 9121                  '             :候補を変換(FrmLinkR)
    Public Const RM_Std_2 As Integer = 9126                    '             :候補を更新
    Public Const RM_Stand_3 As Integer = 9131                  '             :候補を変換(FrmEstim)
    Public Const RM_Std_3 As Integer = 9136                    '             :候補を更新
    Public Const RM_Tokyo As Integer = 9141                    '             :パック標準価格
    Public Const RM_Kinds As Integer = 9151                    '             :受渡対象の物質の種類(R_Goods)を変更した
    Public Const RM_KindName As Integer = 9201                 '             :契約書印字用も含んだ列の更新
    Public Const RM_CheckUser As Integer = 9211                '             :使用許諾ボタンの押下

    '在庫
    Public Const ZM_StockXml As Integer = 10001                '             :最も基本的な処理
    ''' <summary>
    ''' ZM_ values are in the 10000s, stepping by ten from 10101 to 10151.
    ''' </summary>
    Public Const ZM_Stock As Integer = 10101                   '             :在庫データ
    Public Const ZM_Convert As Integer = 10111                 '             :コンバート用のデータ
    Public Const ZM_Machine As Integer = 10121                 '             :製品の行データ
    Public Const ZM_Work As Integer = 10131                    '             :製品の採番
    Public Const ZM_Adjust As Integer = 10141                  '             :在庫調整のデータ
    Public Const ZM_DayRep As Integer = 10151                  '             :日報

    'DH
    Public Const DH_Xml As Integer = 11001                     '             :最も基本的な処理
    ''' <summary>
    ''' DH_ values are in the 11000s.
    ''' </summary>
    Public Const DH_Kind As Integer = 11101                    '             :コンテナ種類

    '見積もり
    Public Const EM_Xml As Integer = 12001                     '             :最も基本的な処理
    ''' <summary>
    ''' EM_ values are in the 12000s; the HM_ values that follow use the 13000s.
    ''' </summary>
    Public Const EM_Mas As Integer = 12101                     '             :マスタ系の処理
    Public Const EM_Hed As Integer = 12201                     '             :処理用のヘッダ
    Public Const EM_Mei As Integer = 12206                     '             :Mei(1)システムの送信に使うCEstimEの定型パターン
    Public Const HM_Xml As Integer = 13001                     '             :最も基本的な処理
    Public Const HM_DustKbn As Integer = 13011                 '             :一廃区分
    Public Const HM_Escape As Integer = 13016                  '             :その他日を経た処理

    Public Const HM_Mani As Integer = 13101                    '             :一廃マニ
    Public Const HM_Contract As Integer = 13201                '             :一廃契約書
    'RalbetoManage1


    Public Const FM_Contract As Integer = 14101                '             :感染性契約書

    ''' <summary>
    ''' FM_Contract is 14101 and MM_ starts at 14201, so both share the 14000s; MM_ entries step by
    ''' ten from 14301.
    ''' </summary>
    Public Const MM_DefXml As Integer = 14201                  '             :最も基本的な処理
    Public Const MM_Roster As Integer = 14301                  '             :配車表
    Public Const MM_Sends As Integer = 14311                   '             :返送一覧
    Public Const MM_Serial As Integer = 14321                  '             :受付一覧
    Public Const MM_Sales As Integer = 14331                   '             :売上速報
    Public Const MM_Voice As Integer = 14341                   '             :音声メモ
    Public Const MM_Ship As Integer = 14351                    '             :搬出処理
    Public Const MM_Tel As Integer = 14361                     '             :電話帳

    Public Const Kmm_Rate As Integer = 15001                   '             :Rate

    'SysManage
    Public Const JM_DefXml As Integer = 16001                  '：基本
    Public Const JM_SmGyomu As Integer = 16011                 '：スマ業務
    Public Const JM_SmJigyo As Integer = 16016                 '：スマ業務
    Public Const JM_SmKytSet As Integer = 16021                '：接続設定
    Public Const JM_SmKubun As Integer = 160026                '            :スマ業務区分               
    Public Const JM_SmHan As Integer = 16031                   '            :スマ版番号
    Public Const JM_SmHoliday As Integer = 16036               '            :スマ休日
    Public Const JM_SmMkKisShsk As Integer = 16041             '            :作成済み基礎支出
    Public Const JM_SmKokyaku As Integer = 16046               '            :顧客データ
    Public Const JM_SmKokKouza As Integer = 16051              '            :顧客口座
    Public Const JM_SmKigKouza As Integer = 16056              '            :企業口座
    Public Const JM_SmGenba As Integer = 16061                 '            :現場の登録


    'Sojiro
    Public Const IZ_DefXml As Integer = 17001                  '             :最も基本的な処理
    ''' <summary>
    ''' IZ_ uses the 17000s, LV_ the 18000s, and the OM_ values sit at 30001 and 31001, well clear
    ''' of the other blocks.
    ''' </summary>
    Public Const IZ_Contract As Integer = 17101                '             :一廃契約書
    'LaurelView
    Public Const LV_DefXml As Integer = 18001                  '             :最も基本的な処理
    Public Const LV_Member As Integer = 18101                  '             :スマート版メンバー
    Public Const LV_OutMem As Integer = 18106                  '             :カスタムメンバー

    'RalbetoCode
    Public Const OM_RalbetoCode As Integer = 30001                 '             :RALBETOCode
    Public Const OM_Termite As Integer = 31001                 '             :RALBETOCode



    ''' <summary>
    ''' These four fields carry one message from SendLocal_ into EnumWin_, because the EnumWindows
    ''' callback receives only a window handle and an lParam. They keep the values of the last local
    ''' send until the next one overwrites them.
    ''' </summary>
    Private m_hWnd As IntPtr
    Private m_iMsg As Integer = 0
    Private m_iParaW As IntPtr = 0
    Private m_iParaL As IntPtr = 0

    ''' <summary>
    ''' The signature EnumWindows calls back with: a window handle and the lParam given to
    ''' EnumWindows. A nonzero result keeps the enumeration going.
    ''' </summary>
    Private Delegate Function DelegEnumWindows(ByVal hWnd As IntPtr, ByVal lParam As IntPtr) As Integer

    ''' <summary>
    ''' EnumWindows walks the top-level windows and calls the delegate once for each, stopping early
    ''' only if the delegate returns zero. It returns only after the last callback.
    ''' </summary>
    Private Declare Function EnumWindows Lib "user32" _
        (ByVal pFunc As DelegEnumWindows, ByVal lParam As IntPtr) As Integer

    '現在動作しているアプリケーション軍に対してメッセージを送る
    Private Declare Function PostMessage Lib "user32" Alias "PostMessageA" _
        (ByVal hWnd As IntPtr, ByVal wMsg As Integer, _
        ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr

    '画面を表示しているか（非表示を弾く）
    Private Declare Function IsWindowVisible Lib "user32" _
        (ByVal hWnd As IntPtr _
       ) As Integer

    ''' <summary>
    ''' Display title for a single ID. An unlisted ID, a combined bit mask, or the -1 returned by
    ''' IDbyReal or IDbyLike gives an empty string. ID_ZPBACK and ID_7ZBACK share one title.
    ''' </summary>
    Public Function Title(ByVal iID As Integer) As String
        Title = ""
        Select Case iID
            Case ID_1_RO
                Title = "産廃イチロー"
            Case ID_1ROL
                Title = "産廃イチローライト"
            Case ID_KING
                Title = "産廃キング"
            Case ID_4_RO
                Title = "産廃シロー"
            Case ID_CONT
                Title = "コンテナセット"
            Case ID_OCAR
                Title = "受注配車セット"
            Case ID_RACT
                Title = "契約書セット"
            Case ID_HIMO
                Title = "ひも付けセット"
            Case ID_BACK
                Title = "返送セット"
            Case ID_POLL
                Title = "汚染土壌セット"
            Case ID_HAND
                Title = "受渡確認票"
            Case ID_SWEB
                Title = "RALBETO-ASP"
            Case ID_CUSM
                Title = "顧客管理"
            Case ID_STOK
                Title = "在庫セット"
            Case ID_MAGN
                Title = "粗利原価セット"
            Case ID_DIHT
                Title = "産廃スケール"
            Case ID_ESTM
                Title = "見積もりセット"
            Case ID_SYNO
                Title = "伝票番号統合管理検索"
            Case ID_ASAH
                Title = "カスタム連携A"
            Case ID_ECOK
                Title = "カスタム連携B"
            Case ID_HANA
                Title = "一廃ハナコ"
            Case ID_IFCT
                Title = "感染性契約書"
            Case ID_SMSM
                Title = "SMS管理"
            Case ID_DEVP
                Title = "産廃開発"
            Case ID_SYSM
                Title = "システムコントロール"
            Case ID_BOOK
                Title = "産廃処理業者帳簿"
            Case ID_VIEW
                Title = "車両許可番号表示"
            Case ID_KANE
                Title = "カスタム連携C"
            Case ID_PERF
                Title = "実績表（拡張）"
            Case ID_SOJI
                Title = "浄化ソージロー"
            Case ID_ZPBACK, ID_7ZBACK
                Title = "産廃バックアップ"
            Case ID_COMSRV
                Title = "シリアル通信サーバー"
            Case ID_CLDSET
                Title = "クラウドセットアップ"
            Case ID_REGIST
                Title = "釣銭機システム"
            Case ID_MSIDL
                Title = "MSIダウンローダー"
            Case ID_SBILL
                Title = "特注請求書"
            Case ID_USWK
                Title = "牛若丸実績取込"
            Case ID_SCAT
                Title = "スケールフリー"
            Case ID_DYKN
                Title = "カスタム連携D"
            Case ID_CUST
                Title = "産廃カスタム"
            Case Else
        End Select

    End Function

    ''' <summary>
    ''' Installer base name, without file extension, for an ID and a major version. For ID_1_RO,
    ''' iVer 6 returns the name with 60 before _Setup, and any other iVer returns it without.
    ''' ID_POLL has no entry in the version 6 table, so Msi(ID_POLL, 6) returns an empty string.
    ''' </summary>
    Public Function Msi(ByVal iID As Integer, ByVal iVer As Integer) As String
        Msi = ""
        ' 6 is compared exactly. Any other value, including N_VERSION (10), uses the Else table.
        If iVer = 6 Then
            Select Case iID
                Case ID_1_RO
                    Msi = "Ichiro60_Setup"
                Case ID_1ROL
                    Msi = "Ichiro60L_Setup"
                Case ID_KING
                    Msi = "King60_Setup"
                Case ID_4_RO
                    Msi = "Shiro60_Setup"
                Case ID_CONT
                    Msi = "Container60_Setup"
                Case ID_OCAR
                    Msi = "OrderCar_Setup"
                Case ID_RACT
                    Msi = "Contract_Setup"
                Case ID_HIMO : Msi = "ManifestRelation60_Setup"
                Case ID_BACK : Msi = "SendBack60_Setup"
                Case ID_HAND : Msi = "HandOver60_Setup"
                Case ID_SWEB : Msi = "SanpaiWEB_Setup"
                Case ID_STOK : Msi = "Stock60_Setup"

                Case ID_ESTM : Msi = "Estimate60_Setup"

                Case ID_HANA : Msi = "Hanako60_Setup"
                Case ID_SYSM : Msi = "SysManage_Setup"
                Case ID_BOOK : Msi = "IchiroXls_Setup"
                Case ID_VIEW : Msi = "ViewCar_Setup"
                Case ID_DEVP : Msi = "ztDev60_Setup"

                ' ID_ZPBACK and ID_7ZBACK share one installer name in both tables.
                Case ID_ZPBACK, ID_7ZBACK : Msi = "Backup_Setup"
                Case ID_COMSRV : Msi = "CommServer_Setup"
                Case ID_CLDSET : Msi = "CloudSetup60_Setup"

            End Select
        Else
            Select Case iID
                Case ID_1_RO : Msi = "Ichiro_Setup"
                Case ID_1ROL : Msi = "IchiroL_Setup"
                Case ID_KING : Msi = "King_Setup"
                Case ID_4_RO : Msi = "Shiro_Setup"
                Case ID_CONT : Msi = "Container_Setup"
                Case ID_OCAR : Msi = "OrderCar_Setup"
                Case ID_RACT : Msi = "Contract_Setup"
                Case ID_HIMO : Msi = "ManifestRelation_Setup"
                Case ID_BACK : Msi = "SendBack_Setup"
                Case ID_POLL : Msi = "DojoKanriHyo_Setup"
                Case ID_HAND : Msi = "HandOver_Setup"
                Case ID_SWEB : Msi = "SanpaiWEB_Setup"
                Case ID_STOK : Msi = "Stock_Setup"

                Case ID_ESTM : Msi = "Estimate_Setup"
                Case ID_SYNO : Msi = "SyncNumber_Setup"

                Case ID_HANA : Msi = "Hanako_Setup"
                Case ID_MAGN : Msi = "Arari_Setup"
                Case ID_SYSM : Msi = "SysManage_Setup"
                Case ID_BOOK : Msi = "IchiroXls_Setup"
                Case ID_VIEW : Msi = "ViewCar_Setup"
                Case ID_DEVP : Msi = "ztDev_Setup"
                Case ID_SOJI : Msi = "Sojiro_Setup"
                Case ID_SMSM : Msi = "RalbetoManage_Setup"
                Case ID_CUSM : Msi = "CustManage_Setup"
                Case ID_ZPBACK, ID_7ZBACK : Msi = "Backup_Setup"
                Case ID_COMSRV : Msi = "CommServer_Setup"
                Case ID_CLDSET : Msi = "CloudSetup_Setup"
                Case ID_REGIST : Msi = "Register_Setup"

                Case ID_MSIDL : Msi = "MsiDown_Setup"
                Case ID_SBILL : Msi = "SanpaiBill_Setup"
                Case ID_USWK : Msi = "BUshiwaka_Setup"
                Case ID_SCAT : Msi = "ScaleFree_Setup"
                Case ID_SYMC : Msi = "BSyomon_Setup"
                Case ID_KITA : Msi = "BRendania_Setup"

                Case ID_DYKN : Msi = "Evveno_Setup"
            End Select
        End If
    End Function

    ''' <summary>
    ''' Process name for an ID, taken from the SR_ constants; empty for any ID not listed. Unlike
    ''' Title and Msi, it keeps ID_ZPBACK and ID_7ZBACK apart (SR_BAKZ and SR_BK7Z), which lets
    ''' IDbyReal map each one back.
    ''' </summary>
    Public Function GetOnly(ByVal iSoft As Integer) As String
        GetOnly = ""
        Select Case iSoft
            Case ID_1_RO : GetOnly = SR_1_RO
            Case ID_KING : GetOnly = SR_KING
            Case ID_4_RO : GetOnly = SR_4_RO
            Case ID_CONT : GetOnly = SR_CONT
            Case ID_OCAR : GetOnly = SR_OCAR
            Case ID_RACT : GetOnly = SR_RACT
            Case ID_HIMO : GetOnly = SR_HIMO
            Case ID_BACK : GetOnly = SR_BACK
            Case ID_POLL : GetOnly = SR_POLL
            Case ID_HAND : GetOnly = SR_HAND

            Case ID_SWEB : GetOnly = SR_SWEB

            Case ID_STOK : GetOnly = SR_STOK
            Case ID_MAGN : GetOnly = SR_MAGN
            Case ID_ESTM : GetOnly = SR_ESTM
            Case ID_SYNO : GetOnly = SR_SYNO
            Case ID_1ROL : GetOnly = SR_1ROL
            Case ID_HANA : GetOnly = SR_HANA
            Case ID_SMSM : GetOnly = SR_SMSM
            Case ID_DEVP : GetOnly = SR_DEVP
            Case ID_SYSM : GetOnly = SR_SYSM
            Case ID_BOOK : GetOnly = SR_BOOK
            Case ID_VIEW : GetOnly = SR_VIEW
            Case ID_KANE : GetOnly = SR_KANE
            Case ID_PERF : GetOnly = SR_PERF
            Case ID_SOJI : GetOnly = SR_SOJI
            Case ID_CUSM : GetOnly = SR_CUSM

            Case ID_COMSRV : GetOnly = SR_COMS
            Case ID_ZPBACK : GetOnly = SR_BAKZ
            Case ID_7ZBACK : GetOnly = SR_BK7Z
            Case ID_CLDSET : GetOnly = SR_CDSP
            Case ID_REGIST : GetOnly = SR_RGST
            Case ID_MSIDL : GetOnly = SR_MSDL
            Case ID_SBILL : GetOnly = SR_SBILL
            Case ID_IFCT : GetOnly = SR_IFCT
            Case ID_ASAH : GetOnly = SR_ASAH
            Case ID_ECOK : GetOnly = SR_ECOK
            Case ID_USWK : GetOnly = SR_USWK
            Case ID_SCAT : GetOnly = SR_SCAT

            Case ID_DYKN : GetOnly = SR_DYKN
            Case ID_CUST : GetOnly = SR_CUST
        End Select
    End Function
    '完全一致
    Public Function IDbyReal(ByVal sOnly As String) As Integer
        ' Returns -1 for any name not listed, including an empty string.
        IDbyReal = -1
        ' Only whole strings match. A value with a path, an extension or other letters around the
        ' name, such as SR_1_RO followed by .exe, falls to Case Else and keeps -1; IDbyLike is the
        ' one that finds names inside longer strings.
        Select Case sOnly
            Case SR_1_RO : IDbyReal = ID_1_RO
            Case SR_KING : IDbyReal = ID_KING
            Case SR_4_RO : IDbyReal = ID_4_RO
            Case SR_CONT : IDbyReal = ID_CONT
            Case SR_OCAR : IDbyReal = ID_OCAR
            Case SR_RACT : IDbyReal = ID_RACT
            Case SR_HIMO : IDbyReal = ID_HIMO
            Case SR_BACK : IDbyReal = ID_BACK
            Case SR_POLL : IDbyReal = ID_POLL
            Case SR_HAND : IDbyReal = ID_HAND

            Case SR_SWEB : IDbyReal = ID_SWEB
            Case SR_STOK : IDbyReal = ID_STOK
            Case SR_MAGN : IDbyReal = ID_MAGN
            Case SR_ESTM : IDbyReal = ID_ESTM
            Case SR_SYNO : IDbyReal = ID_SYNO
            Case SR_1ROL : IDbyReal = ID_1ROL
            Case SR_HANA : IDbyReal = ID_HANA
            Case SR_SMSM : IDbyReal = ID_SMSM
            Case SR_DEVP : IDbyReal = ID_DEVP
            Case SR_SYSM : IDbyReal = ID_SYSM
            Case SR_BOOK : IDbyReal = ID_BOOK
            Case SR_VIEW : IDbyReal = ID_VIEW
            Case SR_KANE : IDbyReal = ID_KANE
            Case SR_PERF : IDbyReal = ID_PERF
            Case SR_SOJI : IDbyReal = ID_SOJI
            Case SR_CUSM : IDbyReal = ID_CUSM

            Case SR_COMS : IDbyReal = ID_COMSRV
            Case SR_BAKZ : IDbyReal = ID_ZPBACK
            Case SR_BK7Z : IDbyReal = ID_7ZBACK
            Case SR_CDSP : IDbyReal = ID_CLDSET
            Case SR_RGST : IDbyReal = ID_REGIST
            Case SR_MSDL : IDbyReal = ID_MSIDL
            Case SR_SBILL : IDbyReal = ID_SBILL
            Case SR_IFCT : IDbyReal = ID_IFCT
            Case SR_ASAH : IDbyReal = ID_ASAH
            Case SR_ECOK : IDbyReal = ID_ECOK
            Case SR_USWK : IDbyReal = ID_USWK
            Case SR_SCAT : IDbyReal = ID_SCAT
            Case SR_DYKN : IDbyReal = ID_DYKN
            Case SR_CUST : IDbyReal = ID_CUST

            Case Else
        End Select
    End Function
    '含む
    Public Function IDbyLike(ByVal sOnly As String) As Integer
        ' Fragments are tested in a fixed order and the first hit wins, so the order is part of
        ' the result. SL_BOOK must come before SL_1_RO because SR_BOOK lowercased contains both;
        ' with the order swapped, it would map to ID_1_RO instead of ID_BOOK. -1 means no fragment
        ' was found.
        IDbyLike = -1

        If LCase(sOnly).IndexOf(SL_BOOK) <> -1 Then
            IDbyLike = ID_BOOK
        ElseIf LCase(sOnly).IndexOf(SL_1_RO) <> -1 Then
            ' This test uses the original case and looks for an uppercase L anywhere in the
            ' string, not just near the fragment. SR_1ROL has one and gives ID_1ROL, and SR_1_RO
            ' has none and gives ID_1_RO. An uppercase L in any other part of the input, such as a
            ' folder name in a full path, also selects ID_1ROL.
            If sOnly.IndexOf("L") <> -1 Then
                IDbyLike = ID_1ROL
            Else
                IDbyLike = ID_1_RO
            End If
        ElseIf LCase(sOnly).IndexOf(SL_KING) <> -1 Then
            IDbyLike = ID_KING
        ElseIf LCase(sOnly).IndexOf(SL_4_RO) <> -1 Then
            IDbyLike = ID_4_RO
        ElseIf LCase(sOnly).IndexOf(SL_CONT) <> -1 Then
            IDbyLike = ID_CONT
        ElseIf LCase(sOnly).IndexOf(SL_OCAR) <> -1 Then
            IDbyLike = ID_OCAR
        ElseIf LCase(sOnly).IndexOf(SL_RACT) <> -1 Then
            ' Fragments may sit anywhere in the input; SL_RACT matches SR_RACT lowercased through
            ' its last five letters.
            IDbyLike = ID_RACT
        ElseIf LCase(sOnly).IndexOf(SL_HIMO) <> -1 Then
            IDbyLike = ID_HIMO
        ElseIf LCase(sOnly).IndexOf(SL_BACK) <> -1 Then
            IDbyLike = ID_BACK
        ElseIf LCase(sOnly).IndexOf(SL_HAND) <> -1 Then
            IDbyLike = ID_HAND
        ElseIf LCase(sOnly).IndexOf(SL_SWEB) <> -1 Then
            IDbyLike = ID_SWEB
        ElseIf LCase(sOnly).IndexOf(SL_STOK) <> -1 Then
            IDbyLike = ID_STOK
        ElseIf LCase(sOnly).IndexOf(SL_ESTM) <> -1 Then
            IDbyLike = ID_ESTM

        ElseIf LCase(sOnly).IndexOf(SL_HANA) <> -1 Then
            IDbyLike = ID_HANA
        ElseIf LCase(sOnly).IndexOf(SL_POLL) <> -1 Then
            IDbyLike = ID_POLL
        ElseIf LCase(sOnly).IndexOf(SL_MAGN) <> -1 Then
            IDbyLike = ID_MAGN

        ElseIf LCase(sOnly).IndexOf(SL_IFCT) <> -1 Then
            IDbyLike = ID_IFCT
        ElseIf LCase(sOnly).IndexOf(SL_SMSM) <> -1 Then
            IDbyLike = ID_SMSM
        ElseIf LCase(sOnly).IndexOf(SL_SYSM) <> -1 Then
            IDbyLike = ID_SYSM
        ElseIf LCase(sOnly).IndexOf(SL_DEVP) <> -1 Then
            ' SL_DEVP is only three letters, so any input that contains them and has passed all
            ' the earlier tests maps to ID_DEVP. The longer fragments tested above take
            ' precedence.
            IDbyLike = ID_DEVP
        ElseIf LCase(sOnly).IndexOf(SL_VIEW) <> -1 Then
            IDbyLike = ID_VIEW
        ElseIf LCase(sOnly).IndexOf(SL_SOJI) <> -1 Then
            IDbyLike = ID_SOJI
        ElseIf LCase(sOnly).IndexOf(SL_CUSM) <> -1 Then
            IDbyLike = ID_CUSM

        ElseIf LCase(sOnly).IndexOf(SL_BAKZ) <> -1 Then
            ' SR_BK7Z lowercased also contains SL_BAKZ, so both backup names come back as
            ' ID_ZPBACK here; IDbyLike has no branch for ID_7ZBACK.
            IDbyLike = ID_ZPBACK
        ElseIf LCase(sOnly).IndexOf(SL_COMS) <> -1 Then
            IDbyLike = ID_COMSRV
        ElseIf LCase(sOnly).IndexOf(SL_CDSP) <> -1 Then
            IDbyLike = ID_CLDSET
        ElseIf LCase(sOnly).IndexOf(SL_MSDL) <> -1 Then
            IDbyLike = ID_MSIDL
        End If
    End Function
    ''' <summary>
    ''' Each line is the constant's name, a colon, a tab and its value, for example UM_SCALE, a tab
    ''' and 5395. An empty line and a heading separate the program groups, and a selection of the
    ''' constants is printed.
    ''' </summary>
    Public Sub ConsoleOut()
        Console.WriteLine("UM_SCALE:" & vbTab & UM_SCALE)
        Console.WriteLine("UM_4RO_SEND:" & vbTab & UM_4RO_SEND)
        Console.WriteLine("UM_STARTEND:" & vbTab & UM_STARTEND)
        Console.WriteLine("UM_INSTALLED:" & vbTab & UM_INSTALLED)
        Console.WriteLine("UM_DESIRE:" & vbTab & UM_DESIRE)
        Console.WriteLine("UM_LASTCODE:" & vbTab & UM_LASTCODE)
        Console.WriteLine("UM_DELCODE:" & vbTab & UM_DELCODE)
        Console.WriteLine("UM_COUPLEDONE:" & vbTab & UM_COUPLEDONE)
        Console.WriteLine("UM_SAVEDONE:" & vbTab & UM_SAVEDONE)
        Console.WriteLine("UM_DELEDONE:" & vbTab & UM_DELEDONE)
        Console.WriteLine("UM_CHANGESTAY:" & vbTab & UM_CHANGESTAY)
        Console.WriteLine("UM_BCUSTMP:" & vbTab & UM_BCUSTMP)
        Console.WriteLine("UM_BOOTING:" & vbTab & UM_BOOTING)
        Console.WriteLine("UM_STOPSOUND:" & vbTab & UM_STOPSOUND)

        Console.WriteLine("")
        Console.WriteLine("AM_Boot:" & vbTab & AM_Boot)
        Console.WriteLine("AM_Close:" & vbTab & AM_Close)

        Console.WriteLine("")
        Console.WriteLine("イチロー")
        ' Only the program groups get a heading line; the UM_ and AM_ lines above have none.
        Console.WriteLine("IM_DefXml:" & vbTab & IM_DefXml)                   '             :最も基本的な内容
        Console.WriteLine("IM_M01:" & vbTab & IM_M01)                      '             :M01顧客マスタ
        Console.WriteLine("IM_M02:" & vbTab & IM_M02)                      '             :M02拠点マスタ
        Console.WriteLine("IM_M03:" & vbTab & IM_M03)                      '             :M03品名マスタ
        Console.WriteLine("IM_M03no:" & vbTab & IM_M03no)
        Console.WriteLine("IM_M04:" & vbTab & IM_M04)                      '             :M04運賃マスタ
        Console.WriteLine("IM_M05:" & vbTab & IM_M05)                      '             :M05車両マスタ
        Console.WriteLine("IM_M06:" & vbTab & IM_M06)                      '             :M06運搬先マスタ
        Console.WriteLine("IM_M06no:" & vbTab & IM_M06no)
        Console.WriteLine("IM_M101:" & vbTab & IM_M101)                     '             :M101品目マスタ                    
        Console.WriteLine("IM_M102:" & vbTab & IM_M102)                     '             :M102処理マスタ
        Console.WriteLine("IM_M13:" & vbTab & IM_M13)                      '             :M13種類マスタ
        Console.WriteLine("IM_M131:" & vbTab & IM_M131)                     '             :更新日時取得
        Console.WriteLine("IM_M17:" & vbTab & IM_M17)                      '             :M17地区マスタ
        Console.WriteLine("IM_M11:" & vbTab & IM_M11)                      '             :M11中間業者マスタ
        Console.WriteLine("IM_M19:" & vbTab & IM_M19)                      '             :M19中間フリー
        Console.WriteLine("IM_M10:" & vbTab & IM_M10)                      '             :M10廃棄物マスタ
        Console.WriteLine("IM_M14:" & vbTab & IM_M14)                      '             :M14ロスマスタ

        Console.WriteLine("IM_NJ_CNT:" & vbTab & IM_NJ_CNT)                  '             :飲酒チェック    :1097+4=1101 'Night Jinji Check
        Console.WriteLine("IM_NonStop:" & vbTab & IM_NonStop)                 '             :同期軸
        Console.WriteLine("IM_Trans:" & vbTab & IM_Trans)                   '             :Hs出力で領域変更
        Console.WriteLine("IM_Construct:" & vbTab & IM_Construct)               '             :建設土壌判定

        Console.WriteLine("IM_MSDATA:" & vbTab & IM_MSDATA)                 '             :uniq_numの取得

        Console.WriteLine("IM_Tac_kind:" & vbTab & IM_Tac_kind)               '             :種類マスタ取得で使われる
        Console.WriteLine("IM_tac_kbn:" & vbTab & IM_tac_kbn)                '             :伝票区分：Tac_kbn
        Console.WriteLine("IM_Jizen_h:" & vbTab & IM_Jizen_h)                '             :事前ヘッダーの更新を連動
        Console.WriteLine("IM_Jizen_d:" & vbTab & IM_Jizen_d)                '             :事前明細の更新を連動
        Console.WriteLine("IM_Mcntd:" & vbTab & IM_Mcntd)                  '             :事前明細削除で連動
        Console.WriteLine("IM_M01tanto:" & vbTab & IM_M01tanto)               '             :M01の担当者ソートを更新するため
        Console.WriteLine("IM_M05tanto:" & vbTab & IM_M05tanto)               '             :M05の担当者更新での連動を連動
        Console.WriteLine("IM_Mskind_Ssvalue:" & vbTab & IM_Mskind_Ssvalue)         '         :システムコントロールでのコード面への連動
        Console.WriteLine("IM_MsdataKind:" & vbTab & IM_MsdataKind)            '             :マスタデータ処理種別(廃棄物流を基にフリーバッテリー)

        Console.WriteLine("")
        Console.WriteLine("キング")
        Console.WriteLine("KM_DefXml:" & vbTab & KM_DefXml)                   '             :最も基本的な処理
        Console.WriteLine("KM_Bumon:" & vbTab & KM_Bumon)                    '             :部門
        Console.WriteLine("KM_Tanto:" & vbTab & KM_Tanto)                    '             :M15担当者マスタ
        Console.WriteLine("KM_Unit:" & vbTab & KM_Unit)                     '             :単位マスタ
        Console.WriteLine("KM_Bcustm:" & vbTab & KM_Bcustm)                   '             :B-Customマスタ
        Console.WriteLine("KM_Bcustp:" & vbTab & KM_Bcustp)                   '             :B-Custom名マスタ
        Console.WriteLine("KM_Bunrui:" & vbTab & KM_Bunrui)                   '             :分析分類マスタ
        Console.WriteLine("KM_BunruL:" & vbTab & KM_BunruL)                   '             :分析分類ロスマスタ
        Console.WriteLine("KM_Shouhin:" & vbTab & KM_Shouhin)                  '             :商品マスタ
        Console.WriteLine("KM_Kaisya:" & vbTab & KM_Kaisya)                   '             :会社マスタ
        Console.WriteLine("KM_Gyousyu:" & vbTab & KM_Gyousyu)                  '             :業種大分類
        Console.WriteLine("KM_Tiiki:" & vbTab & KM_Tiiki)                    '             :地域マスタ
        Console.WriteLine("KM_TikZip:" & vbTab & KM_TikZip)                   '             :地域郵便番号マスタ
        Console.WriteLine("KM_SumCode:" & vbTab & KM_SumCode)                  '             :集計番号マスタ
        Console.WriteLine("KM_Kubun:" & vbTab & KM_Kubun)                    '             :K90区分コードマスタ
        Console.WriteLine("KM_Bank:" & vbTab & KM_Bank)                     '             :銀行マスタ
        Console.WriteLine("KM_BankBr:" & vbTab & KM_BankBr)
        Console.WriteLine("KM_BankKz:" & vbTab & KM_BankKz)
        Console.WriteLine("KM_BankFr:" & vbTab & KM_BankFr)
        Console.WriteLine("KM_Kamoku:" & vbTab & KM_Kamoku)                   '             :科目コードマスタ
        Console.WriteLine("KM_Tax:" & vbTab & KM_Tax)                      '             :消費税マスタ
        Console.WriteLine("KM_Keiro:" & vbTab & KM_Keiro)                    '             :経路マスタ
        Console.WriteLine("KM_Kanri:" & vbTab & KM_Kanri)                    '             :管理表コードマスタ
        Console.WriteLine("KM_Course:" & vbTab & KM_Course)                   '             :コースマスタ
        Console.WriteLine("KM_CourseMei:" & vbTab & KM_CourseMei)               '             :Ｃマスタ名称
        Console.WriteLine("KM_Hind:" & vbTab & KM_Hind)                     '             :比重種類マスタ
        Console.WriteLine("KM_SeiDate:" & vbTab & KM_SeiDate)                  '             :請求処理日付マスタ
        Console.WriteLine("KM_Car:" & vbTab & KM_Car)                      '             :車庫マスタ、Carレコード+AutoIncrement(kumanote2011)
        Console.WriteLine("KM_CarA:" & vbTab & KM_CarA)                     '             :auto_cnt+Carレコード(kumanote2011)
        Console.WriteLine("KM_Carkind:" & vbTab & KM_Carkind)                  '             :Carkindレコード構造(kumanote2011)
        Console.WriteLine("KM_Person:" & vbTab & KM_Person)                   '             :担当者
        Console.WriteLine("KM_LogoRTF:" & vbTab & KM_LogoRTF)                  '             :ロゴRTF
        Console.WriteLine("KM_SaleSave:" & vbTab & KM_SaleSave)                 '             :売上保存
        Console.WriteLine("KM_Deposit:" & vbTab & KM_Deposit)                  '             :補償金預り金
        Console.WriteLine("KM_Contract:" & vbTab & KM_Contract)                 '             :リース契約書
        Console.WriteLine("KM_Monthly:" & vbTab & KM_Monthly)                  '             :月極

        Console.WriteLine("")
        Console.WriteLine("シロー")
        Console.WriteLine("SM_DefXml:" & vbTab & SM_DefXml)                   '             :最も基本的な処理
        Console.WriteLine("SM_PrnXml:" & vbTab & SM_PrnXml)                   '             :イチローのプリンタ
        Console.WriteLine("SM_Place:" & vbTab & SM_Place)                    '             :拠点マスタ
        Console.WriteLine("SM_PlacL:" & vbTab & SM_PlacL)                    '             :統合拠点マスタ
        Console.WriteLine("SM_Conv:" & vbTab & SM_Conv)                     '             :コンバート
        Console.WriteLine("SM_Easy:" & vbTab & SM_Easy)                     '             :簡易入力
        Console.WriteLine("SM_Scale:" & vbTab & SM_Scale)                    '             :スケール台帳
        Console.WriteLine("SM_Tot:" & vbTab & SM_Tot)                      '             :計量日報

        Console.WriteLine("")
        Console.WriteLine("受注配車")
        Console.WriteLine("CM_CarXml:" & vbTab & CM_CarXml)                   '             :最も基本的な内容
        Console.WriteLine("CM_Time:" & vbTab & CM_Time)                     '             :時間
        Console.WriteLine("CM_Work:" & vbTab & CM_Work)                     '             :作業管理表
        Console.WriteLine("CM_Bikou:" & vbTab & CM_Bikou)                    '             :備考
        Console.WriteLine("CM_Howto:" & vbTab & CM_Howto)                    '             :排出方法
        Console.WriteLine("CM_Conv:" & vbTab & CM_Conv)                     '             :中間業者系マスタ
        Console.WriteLine("CM_ManiOut:" & vbTab & CM_ManiOut)                  '             :マニフェストの区分（登録ありの処理区分）

        Console.WriteLine("CM_Boot:" & vbTab & CM_Boot)                     '             :受注配車の起動(ひも付けから)
        Console.WriteLine("CM_Move:" & vbTab & CM_Move)                     '             :受注配車の起動(他の伝票から)
        Console.WriteLine("CM_Save:" & vbTab & CM_Save)                     '             :受注配車の保存完了時
        Console.WriteLine("CM_Round:" & vbTab & CM_Round)                    '             :集配車

        Console.WriteLine("")
        Console.WriteLine("コンテナ")
        Console.WriteLine("TM_ContXml:" & vbTab & TM_ContXml)                  '             :最も基本的な処理
        Console.WriteLine("TM_Kind:" & vbTab & TM_Kind)                     '             :コンテナ種類
        Console.WriteLine("TM_Cont:" & vbTab & TM_Cont)                     '             :コンテナ台帳
        Console.WriteLine("TM_Lease:" & vbTab & TM_Lease)                    '             :コンテナレンタル内容

        Console.WriteLine("")
        Console.WriteLine("返送管理")
        Console.WriteLine("SB_Xml:" & vbTab & SB_Xml)                      '             :最も基本的な処理
        Console.WriteLine("SB_SendM:" & vbTab & SB_SendM)                    '             :返送管理
        Console.WriteLine("SB_Patn:" & vbTab & SB_Patn)                    '              :返送先種別
        Console.WriteLine("SB_M05:" & vbTab & SB_M05)                    '              :返送先種別

        Console.WriteLine("")
        Console.WriteLine("契約書")
        Console.WriteLine("RM_RactXml:" & vbTab & RM_RactXml)                  '             :最も基本的な処理
        Console.WriteLine("RM_Construct:" & vbTab & RM_Construct)              '             :PDFの生成を開始

        Console.WriteLine("RM_Stand_1:" & vbTab & RM_Stand_1)                  '             :候補を変換
        Console.WriteLine("RM_Stand_2:" & vbTab & RM_Stand_2)                  '             :候補を変換
        Console.WriteLine("RM_Stand_3:" & vbTab & RM_Stand_3)                  '             :候補を変換
        Console.WriteLine("RM_Tokyo:" & vbTab & RM_Tokyo)                    '             :パック標準価格
        Console.WriteLine("RM_Kinds:" & vbTab & RM_Kinds)                    '             :受渡対象の物質の種類(R_Goods)を変更した

        Console.WriteLine("")
        Console.WriteLine("在庫")
        Console.WriteLine("ZM_StockXml:" & vbTab & ZM_StockXml)                '             :最も基本的な処理
        Console.WriteLine("ZM_Stock:" & vbTab & ZM_Stock)                   '             :在庫データ
        Console.WriteLine("ZM_Convert:" & vbTab & ZM_Convert)                 '             :コンバート用のデータ
        Console.WriteLine("ZM_Machine:" & vbTab & ZM_Machine)                 '             :製品の行データ
        Console.WriteLine("ZM_Work:" & vbTab & ZM_Work)                     '             :製品の採番

        Console.WriteLine("")
        Console.WriteLine("見積もり")
        Console.WriteLine("EM_Xml:" & vbTab & EM_Xml)                      '             :最も基本的な処理
        Console.WriteLine("EM_Mas:" & vbTab & EM_Mas)                      '             :マスタ系の処理
        Console.WriteLine("EM_Hed:" & vbTab & EM_Hed)                      '             :処理用のヘッダ
        Console.WriteLine("EM_Mei:" & vbTab & EM_Mei)                      '             :Mei(1)システムの送信に使うCEstimEの定型パターン

        Console.WriteLine("")
        Console.WriteLine("一廃花子")
        Console.WriteLine("HM_Xml:" & vbTab & HM_Xml)                      '             :最も基本的な処理

        Console.WriteLine("")
        Console.WriteLine("DH連携")
        Console.WriteLine("DH_Xml:" & vbTab & DH_Xml)                      '             :最も基本的な処理
        Console.WriteLine("DH_Kind:" & vbTab & DH_Kind)                     '             :コンテナ種類

        Console.WriteLine("")
        Console.WriteLine("感染性契約書")
        Console.WriteLine("FM_Contract:" & vbTab & FM_Contract)                '             :感染性契約書

        Console.WriteLine("")
        Console.WriteLine("その他")
        Console.WriteLine("Kmm_Rate:" & vbTab & Kmm_Rate)                   '             :Rate

    End Sub

    'HWND hWnd[]
    '     [in] Handle to the window that receives the message. 
    'KUINT uMsg, 
    '     [in] Specifies the message to be sent. 
    'WPARAM wParam, 
    '     [in] Specifies additional message-specific information. 
    'LPARAM lParam 
    '     [in] Specifies additional message-specific information. 
    Private Function EnumWin_(ByVal hWnd As IntPtr, ByVal lParam As IntPtr) _
        As Integer

        ' Skips the handle the caller gave Send, so the sender does not receive its own notice,
        ' and skips hidden windows. Every other visible top-level window gets the post, including
        ' windows of unrelated programs, so the UM_ numbers must not overlap messages those
        ' programs handle.
        If hWnd.Equals(m_hWnd) = False Then
            If IsWindowVisible(hWnd) Then
                ' PostMessage queues the message and returns at once, so the walk never waits on a
                ' receiver; its result is not checked.
                PostMessage(hWnd, m_iMsg, m_iParaW, m_iParaL)
            End If
        End If
        ' Any nonzero value tells EnumWindows to continue, so -1 keeps the walk going over every
        ' window.
        Return -1
    End Function
    ''' <summary>
    ''' Stores the message in the shared fields, then enumerates. Because EnumWindows runs all the
    ''' callbacks before it returns, the fields stay fixed for the whole broadcast from this thread.
    ''' </summary>
    Private Function SendLocal_(ByVal hWnd As IntPtr, ByVal uMsg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As Integer
        m_hWnd = hWnd
        m_iMsg = uMsg
        m_iParaW = wParam
        m_iParaL = lParam
        ' EnumWin_ never reads the 0 passed as lParam; it takes everything from the fields.
        EnumWindows(AddressOf EnumWin_, 0)

    End Function
    'While停止:CListenへの送信
    Private Sub StartEnd_(ByVal iID As Integer, ByVal iCode As Integer)
        ' Posts UM_STARTEND to the first top-level window whose class name is exactly
        ' Class_Lisner, with the program ID as wParam and the code as lParam. The class name must
        ' match the listener's exactly, spelling included.
        Dim hWnd As IntPtr
        hWnd = FindWindow("Class_Lisner", Nothing)
        ' FindWindow returns zero when no window matched, and then nothing is sent and no error is
        ' raised.
        If hWnd.Equals(IntPtr.Zero) = False Then
            PostMessage(hWnd, UM_STARTEND, CType(iID, System.IntPtr), CType(iCode, System.IntPtr))
        End If
    End Sub
    ''' <summary>
    ''' ANSI FindWindow. Nothing for the window name lets any title match, so only the class name
    ''' decides.
    ''' </summary>
    Private Declare Function FindWindow Lib "user32" Alias "FindWindowA" _
        (ByVal lpClassName As String, ByVal lpWindowName As String) As IntPtr

    ''' <summary>
    ''' Reads the port from a fixed file path on every call and keeps m_iPort unless the text is a
    ''' positive whole number.
    ''' </summary>
    Private Sub SetPort_()

        '  ポート番号を指定してください
        Dim stFile As String = "C:\Soft\RALBETO\Dat\CListen.txt"
        ' With no file, m_iPort keeps its current value: 11000, unless an earlier call changed it.
        If System.IO.File.Exists(stFile) = True Then
            Dim iPort As Integer = 0
            Dim stB As String = ""

            Try
                Using sr As New StreamReader( _
                    stFile, Encoding.GetEncoding("Shift-JIS"))
                    stB = sr.ReadToEnd()
                End Using

            Catch ex As System.Exception
                stB = ""
            End Try
            iPort = 0
            Try
                If String.IsNullOrEmpty(stB) = False Then
                    ' The whole file text is parsed. The default integer style allows leading and
                    ' trailing white space, so "12000" followed by a line break parses. Any other
                    ' text leaves iPort at 0.
                    Integer.TryParse(stB, iPort)
                End If
            Catch ex As System.Exception
                iPort = 0
            End Try
            ' Zero or negative text leaves the port as it was. There is no upper bound here: 70000
            ' is accepted, IPEndPoint in SendStr_ then throws for a port above 65535, and that
            ' method's Catch turns this into a dropped datagram.
            If iPort > 0 Then
                m_iPort = iPort
            End If
        End If

    End Sub
    Private Function IsIPv4_(ByVal sIP As String) As Boolean
        Dim str As String
        Dim sParts As String() = sIP.Split(".")
        Dim bR As Boolean
        If UBound(sParts) <> 3 Then Return False
        bR = True
        For Each str In sParts
            ' IsNumeric accepts more than plain digits, such as a leading sign, so this test is
            ' looser than a decimal octet check.
            If IsNumeric(str) = False Then
                bR = False
                Exit For
            End If
        Next
        Return bR
    End Function

    ''' <summary>
    ''' Splits a dotted address into four Integers, in order. Input that fails IsIPv4_ yields four
    ''' zeros rather than an error, so the result cannot be told apart from an address made of
    ''' zeros.
    ''' </summary>
    Private Function ConvNum_(ByVal sIP As String) As Integer()
        Dim iR(3) As Integer
        If IsIPv4_(sIP) = True Then
            Dim sParts As String() = sIP.Split(".")
            Dim i As Integer
            For i = 0 To 3
                iR(i) = CType(sParts(i), Integer)
            Next
        End If
        ' Dim iR(3) gives four elements, indexes 0 to 3, each 0 until assigned.
        Return iR
    End Function

    ''' <summary>
    ''' Sends one text datagram, and every failure ends quietly. The steps are: reread the port,
    ''' build the endpoint, convert the text to Shift-JIS bytes, send, and close the client in
    ''' Finally, which runs even after the Exit Sub in Catch.
    ''' </summary>
    Private Sub SendStr_(ByVal sToIP As String, ByVal sStr As String)
        ''ポートを番号を指定してください
        '11000/125
        SetPort_()
        ' A new client per call, not bound to a fixed local port, so the system picks the source
        ' port and nothing stays open between sends.
        Dim c As New System.Net.Sockets.UdpClient
        Try
            'TTLの設定
            c.Ttl = 48
            '送信先アドレスを指定
            Dim address As System.Net.IPAddress = _
                System.Net.IPAddress.Parse(sToIP)
            ' m_iPort was just refreshed by SetPort_, so an edited port file takes effect on the
            ' next send without a restart.
            Dim remoteEP As New System.Net.IPEndPoint(address, m_iPort)
            '送信するデータを作成
            Dim enc As System.Text.Encoding = System.Text.Encoding.Unicode
            ' Receivers must decode the payload as Shift-JIS. Characters Shift-JIS cannot hold are
            ' replaced by the encoding's fallback character during Convert rather than raising an
            ' error.
            Dim encS As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift-JIS")
            Dim sB As Byte() = enc.GetBytes(sStr)
            ' The UTF-16 bytes from enc are converted to Shift-JIS, giving the same bytes as
            ' encS.GetBytes(sStr). The whole text goes out as one datagram, so text whose bytes
            ' exceed the UDP payload limit makes Send throw and is dropped by the Catch.
            Dim bB As Byte() = Text.Encoding.Convert(enc, encS, sB)
            '送信
            c.Send(bB, bB.Length, remoteEP)
        Catch ex As Exception
            ' Address parse errors, an out-of-range port and send errors all end here without a
            ' report, so callers cannot learn that nothing was sent.
            Exit Sub

        Finally
            '終了
            c.Close()
        End Try
    End Sub
    Public Sub SendStr(ByVal sStr As String)
        ' Uses the current Address, so a change made through the property affects every later
        ' call.
        SendStr_(S_IP, sStr)
    End Sub

    ''' <summary>
    ''' iSelf = 1 forces the local path without checking the network. Any other value checks
    ''' My.Computer.Network.IsAvailable and posts locally only when it reports no connection. Over
    ''' the network, the text is hWnd, iMsg, iID, iCode and iSelf joined by tabs, plus sAny and a
    ''' closing tab when sAny is not empty. Example: handle 4660, UM_LASTCODE, ID_KING and code 7
    ''' give 4660, 3025, 2, 7 and 0 separated by tabs.
    ''' </summary>
    Public Sub Send(ByVal hWnd As IntPtr, ByVal iMsg As Integer, ByVal iID As Integer, ByVal iCode As Integer, Optional ByVal iSelf As Integer = 0, Optional ByVal sAny As String = "")
        Dim bNetwork As Boolean = True
        If iSelf <> 1 Then
            ' IsAvailable reports whether any network connection is present, not whether the
            ' target is reachable, so with a connection the datagram is sent and may still reach
            ' no one.
            bNetwork = My.Computer.Network.IsAvailable
        End If
        If iSelf = 1 Or bNetwork = False Then
            ' The local post has no room for sAny: only iID and iCode travel, as wParam and
            ' lParam, and the window in hWnd is left out of the broadcast.
            SendLocal_(hWnd, iMsg, CType(iID, System.IntPtr), CType(iCode, System.IntPtr))

        Else
            ' CType(hWnd, Integer) writes the handle as a decimal number in the first field.
            Dim sS As String = CType(hWnd, Integer) & vbTab & iMsg & vbTab & iID & vbTab & iCode & vbTab & iSelf
            If String.IsNullOrEmpty(sAny) = False Then
                sS = sS & vbTab & sAny & vbTab
            End If
            SendStr(sS)
        End If

    End Sub

    Public Sub SendChange(ByVal hWnd As IntPtr, ByVal iID As Integer, ByVal iCode As Integer)
        ' A change notice carrying the changed code, sent by datagram or local post as Send
        ' decides.
        Send(hWnd, UM_LASTCODE, iID, iCode)
    End Sub
    Public Sub SendXml(ByVal hWnd As IntPtr, ByVal iID As Integer)
        ' iSelf = 1 keeps this notice on the local machine, and the code field is always 0.
        Send(hWnd, UM_LASTCODE, iID, 0, 1)
    End Sub

    Public Sub SendDel(ByVal hWnd As IntPtr, ByVal iID As Integer, ByVal iCode As Integer)
        ' A delete notice carrying the removed code, routed like SendChange.
        Send(hWnd, UM_DELCODE, iID, iCode)
    End Sub
    'プロセス起動
    Public Sub SendProc(ByVal hWnd As IntPtr, ByVal iID As Integer, ByVal bStart As Boolean)
        ' A start or stop notice for the listener. On start, it locates the listener executable,
        ' pauses, launches it and waits for it to go idle. On both start and stop it then posts
        ' UM_STARTEND to the listener window through StartEnd_, with one fixed code for start and
        ' another for stop.
        Dim sP As String
        If bStart = True Then
            sP = My.Application.Info.DirectoryPath
            Dim sEx As String
            ' IntPtr.Size is 4 in a 32-bit process and 8 in a 64-bit one, so the listener started
            ' matches this process's bitness.
            If IntPtr.Size = 4 Then
                sEx = "\CListen.exe"
            Else
                sEx = "\CListen64.exe"
            End If
            ' When the executable is not beside this program, the parent folder is used. That
            ' second path is not checked; if it is missing, the exception from Process.Start is
            ' caught below.
            If File.Exists(sP + sEx) = False Then
                sP = System.IO.Path.GetDirectoryName(sP)
            End If
            sP = sP + sEx

            ' Pauses N_VERSION milliseconds, that is 10 ms, before the launch.
            System.Threading.Thread.Sleep(N_VERSION)
            Try
                ' Process.Start can return Nothing when no new process is started, hence the IsNot
                ' Nothing test. WaitForInputIdle throws for a process without a message loop; that
                ' and a failed start are caught, so the notice below is still posted.
                Using pL As System.Diagnostics.Process = System.Diagnostics.Process.Start(sP)
                    ' The notice below needs the listener's window, so the start waits (at most
                    ' 5 seconds) until the listener is ready for input.
                    If pL IsNot Nothing Then pL.WaitForInputIdle(5000)
                End Using
            Catch ex As Exception
            End Try
        End If

        ' Runs whether or not the start succeeded. If the listener window is not up yet, StartEnd_
        ' finds nothing and the notice is lost without error.
        StartEnd_(iID, IIf(bStart = True, 50023, 76532))
    End Sub
    'bOn:真で待機状態、スマートフォン通信が始まる
    Public Sub SendSelf(ByVal hWnd As IntPtr, ByVal bOn As Boolean)
        ' Goes through Send with iID 111 and one of two codes chosen by bOn, so it travels by
        ' datagram when a network is available and is posted locally otherwise.
        Send(hWnd, UM_STARTEND, 111, IIf(bOn, 23, 45))
    End Sub
    '!msgは、申し送り事項＆日時、伝居までやるから
    Public Function SendPopup(ByVal hWnd As IntPtr, ByVal sToIP As String, ByVal sMsg As String, Optional ByVal iID As Integer = 0, Optional ByVal iCode As Integer = 0) As Integer
        ' Return codes: 1 for an empty message, 11 for an empty address, 12 for an
        ' address that fails IsIPv4_, and 0 once the send has been attempted. 0 is returned even
        ' when SendStr_ dropped the datagram.
        If String.IsNullOrEmpty(sMsg) = True Then Return 1
        If String.IsNullOrEmpty(sToIP) = True Then Return 11
        If IsIPv4_(sToIP) = False Then Return 12
        Dim iR As Integer = 0
        ' iAction fills the fifth field, where Send puts iSelf, so a popup datagram has the same
        ' leading layout as a Send datagram that carries sAny.
        Dim iAction As Integer = 0

        ' Fields: the handle as a decimal, UM_POPUP (8025), iID, iCode, 0, the message and a
        ' closing tab. A tab inside sMsg adds extra fields for a receiver that splits on tabs.
        Dim sS As String = CType(hWnd, Integer) & vbTab & UM_POPUP & vbTab & iID & vbTab & iCode & vbTab & iAction & vbTab & sMsg & vbTab
        ' Goes straight to sToIP rather than Address, and skips the network check that Send makes.
        SendStr_(sToIP, sS)

        Return iR
    End Function
End Class
