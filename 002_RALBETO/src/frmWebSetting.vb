' Settings form that fills its controls from stored values when it opens and writes them back when
' OK is pressed. Most options are code records under code id 1001 (sub-codes 10, 11, 12, 15 and
' 16), read with CSmsdb.GetRalbetoCode and written with CSmsdb.SetRalbetoCode. Log output and
' real-time sending are stored only as the presence of a marker file. The disposal code list is
' kept as rows under code id 1013. DefaultValue_ and btnOK_Click use matching encodings, so a
' change to one must be mirrored in the other.
Option Strict Off
Option Explicit On

Imports System.IO
Public Class frmWebSetting

    'リアルタイム送信用
    Const SETTING_REAL As String = "C:\Soft\RALBETO\Dat\Setting\WebRealTime.xml"

    'ログ出力用
    Const SETTING_LOG As String = "C:\Soft\RALBETO\Dat\Log\Asp\debug.cfg"

    ''' <summary>
    ''' Stores the caller's user ID in My.Settings.UserID. Every write in btnOK_Click records that
    ''' value as the updater, so it should be set before OK is pressed.
    ''' </summary>
    Public WriteOnly Property SetUserID() As Integer
        Set(ByVal value As Integer)
            My.Settings.UserID = value
        End Set
    End Property

    Private Sub frmSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'ＡＳＰ設定パラメータの初期値をセット
        DefaultValue_()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'ＯＫボタン処理
        Dim settingValue As String = ""

        ' A checked box stores "0" and an unchecked box stores "1". DefaultValue_ reverses this by
        ' checking the box only when the stored value is 0.
        If chkFtpRemove.Checked = True Then
            'ＦＴＰ設定
            CSmsdb.SetRalbetoCode(1001, 10, "0", "", My.Settings.UserID, "ＦＴＰ接続フラグ＝１（ＦＴＰ送信）、0（ＨＴＴＰ送信）")
        Else
            CSmsdb.SetRalbetoCode(1001, 10, "1", "", My.Settings.UserID, "ＦＴＰ接続フラグ＝１（ＦＴＰ送信）、0（ＨＴＴＰ送信）")
        End If

        '産廃ＷＥＢ接続チェック
        settingValue = "00000000"
        ' Only index 7 is set here. The blocks below each prepend a new digit and keep the
        ' existing right-hand digits.
        If rdoSetuzokuOn.Checked = True Then
            settingValue = "00000001"               '接続
        Else
            settingValue = "00000000"
        End If
        If rdoTuushinOn.Checked = True Then
            ' The check string is built from the right, and each step keeps the lower digits
            ' already set. Index 7 is connection, 6 ping, 5 computer name, 4 RALBETO_ID and 3 FTP. For
            ' example, connection and FTP on alone give "00010001".
            settingValue = "0000001" + settingValue.ToString.Substring(7, 1)
        Else
            settingValue = "0000000" + settingValue.ToString.Substring(7, 1)
        End If
        If rdoComputerOn.Checked = True Then
            settingValue = "000001" + settingValue.ToString.Substring(6, 2)
        Else
            settingValue = "000000" + settingValue.ToString.Substring(6, 2)
        End If
        If rdoSmsidOn.Checked = True Then
            settingValue = "00001" + settingValue.ToString.Substring(5, 3)
        Else
            settingValue = "00000" + settingValue.ToString.Substring(5, 3)
        End If
        If rdoFtpOn.Checked = True Then
            settingValue = "0001" + settingValue.ToString.Substring(4, 4)
        Else
            settingValue = "0000" + settingValue.ToString.Substring(4, 4)
        End If
        CSmsdb.SetRalbetoCode(1001, 11, settingValue, "", My.Settings.UserID, "===　産廃ＷＥＢ接続チェック項目設定　===")

        '産廃ＷＥＢ接続使用フラグ
        CSmsdb.SetRalbetoCode(1001, 12, CInt(rdoSystemOn.Checked).ToString, "", My.Settings.UserID, "===　産廃ＷＥＢ接続使用フラグ　===")

        'ログ出力設定
        If rbnLogOn.Checked = True Then
            ' The log flag is just whether this empty file exists. The directory is created first
            ' because File.Create fails when the folder is missing.
            If Not System.IO.File.Exists(SETTING_LOG) Then
                If Not System.IO.Directory.Exists("C:\Soft\RALBETO\Dat\Log\Asp") Then
                    System.IO.Directory.CreateDirectory("C:\Soft\RALBETO\Dat\Log\Asp")
                End If
                If Not System.IO.File.Exists(SETTING_LOG) Then System.IO.File.Create(SETTING_LOG).Close()
            End If
        Else
            If System.IO.File.Exists(SETTING_LOG) Then System.IO.File.Delete(SETTING_LOG)
        End If

        'リアルタイム送信
        If rbnRealOn.Checked = True Then
            ' As with the log file, real-time sending is on exactly when this empty file exists.
            If Not System.IO.File.Exists(SETTING_REAL) Then
                Call System.IO.File.Create(SETTING_REAL).Close()
            End If
        Else
            If System.IO.File.Exists(SETTING_REAL) Then
                Call System.IO.File.Delete(SETTING_REAL)
            End If
        End If

        'jwnetDBのsms_codeにコードを登録する
        Dim codeStr() As String
        Dim tbJWNET As DS_Sanpai.ralbeto_codeDataTable
        Dim rowJWNET As DS_Sanpai.ralbeto_codeRow
        Dim dtNow As DateTime     '更新日付用

        codeStr = edtJwnetKind.Text.Split(",")
        ' When the lookup for code 1013 / number 0 returns empty text, that header record is
        ' written first. Number 0 is also skipped by the delete pass below.
        If CSmsdb.GetRalbetoCode(1013, 0, 3).Length = 0 Then
            'コードの作成
            CSmsdb.SetRalbetoCode(1013, 0, "", "", My.Settings.UserID, "===　ＪＷＮＥＴ　建設系廃棄物コード　===")
        End If

        tbJWNET = Nothing
        rowJWNET = Nothing
        ' One timestamp is shared by every row touched in this save. The delete pass uses it to
        ' tell kept rows from stale ones.
        dtNow = Now
        Using taJW As New DS_SanpaiTableAdapters.ralbeto_codeTableAdapter
            ' Entries that are not numeric are skipped, including the single empty entry that an
            ' empty text box gives. For "3,x,5", only 3 and 5 are processed.
            For intCnt As Integer = 1 To codeStr.GetLength(0)
                If IsNumeric(codeStr(intCnt - 1)) = True Then
                    tbJWNET = taJW.GetDataByCodeNO(1013, codeStr(intCnt - 1))
                    ' A missing number gets a new row. An existing one only has its date and user
                    ' refreshed, which marks it as still listed.
                    If tbJWNET.Count = 0 Then
                        '追加
                        rowJWNET = tbJWNET.Newralbeto_codeRow
                        rowJWNET.code_id = 1013
                        rowJWNET.code_no = codeStr(intCnt - 1)
                        rowJWNET.code_name = ""
                        rowJWNET.code_yobi = ""
                        rowJWNET.learn_cnt = 0
                        rowJWNET.memo = ""
                        rowJWNET.u_date = dtNow
                        rowJWNET.u_tanto = My.Settings.UserID
                        tbJWNET.Rows.Add(rowJWNET)
                        taJW.Update(tbJWNET)
                    Else
                        '更新
                        rowJWNET = tbJWNET.Item(0)
                        rowJWNET.u_date = dtNow
                        rowJWNET.u_tanto = My.Settings.UserID
                        taJW.Update(tbJWNET)
                    End If
                End If
            Next intCnt

            '削除
            tbJWNET = taJW.GetDataByCodeID(1013)
            ' Any non-zero row whose date differs from dtNow at one-second precision was not in
            ' the typed list and is deleted. For example, if 3 and 7 are stored and "3,5" is
            ' entered, 3 is updated, 5 is added and 7 is removed.
            For Each rowJWNET In tbJWNET
                If rowJWNET.code_no <> 0 Then
                    If rowJWNET.u_date.ToString("yyyyMMddHHmmss") <> dtNow.ToString("yyyyMMddHHmmss") Then
                        rowJWNET.Delete()
                    End If
                End If
            Next
            taJW.Update(tbJWNET)
        End Using

        ' The last table fetched is disposed after the adapter's Using block ends.
        If Not (tbJWNET Is Nothing) Then tbJWNET.Dispose()

        '最終処分の手入力可
        If rbnLastOn.Checked = True Then
            CSmsdb.SetRalbetoCode(1001, 15, "1", "", My.Settings.UserID, "＝＝＝　最終処分手入力許可　＝＝＝")
        Else
            CSmsdb.SetRalbetoCode(1001, 15, "0", "", My.Settings.UserID, "＝＝＝　最終処分手入力許可　＝＝＝")
        End If

        'トランザクション
        If rbnTransOn.Checked = True Then
            ' The values 1, 0 and 2 match the Select Case in DefaultValue_, where 2 or an empty
            ' value selects rbnVersion.
            CSmsdb.SetRalbetoCode(1001, 16, "1", "", My.Settings.UserID, "＝＝＝　トランザクション処理　＝＝＝")
        ElseIf rbnTransOff.Checked = True Then
            CSmsdb.SetRalbetoCode(1001, 16, "0", "", My.Settings.UserID, "＝＝＝　トランザクション処理　＝＝＝")
        Else
            CSmsdb.SetRalbetoCode(1001, 16, "2", "", My.Settings.UserID, "＝＝＝　トランザクション処理　＝＝＝")
        End If

        Call MessageBox.Show("設定を変更しました。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        'キャンセルボタン処理
        Me.Close()
    End Sub

    Private Sub rdoFtpOn_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoFtpOn.CheckedChanged
        'ＦＴＰＯＮ項目（非表示制御）
        Dim rdoButton As RadioButton = DirectCast(sender, RadioButton)
        ' Keeps the FTP-removal box the opposite of the FTP radio button, including when the
        ' button is set during loading.
        chkFtpRemove.Checked = Not rdoButton.Checked
    End Sub

    Private Sub DefaultValue_()
        'デフォルト値のセットメソッド

        'タックテーブル用
        Dim tb As dsAspData.RALBETO_CODEDataTable = Nothing
        Dim tr As dsAspData.RALBETO_CODERow = Nothing
        Dim tableCode As String = ""

        'ＦＴＰ情報をセット
        chkFtpRemove.Checked = (Val(CSmsdb.GetRalbetoCode(1001, 10, 1)) = 0)

        '産廃ＷＥＢ接続チェック項目
        tableCode = CSmsdb.GetRalbetoCode(1001, 11, 1)
        ' Values shorter than 8 characters fall back to every check being on. Otherwise each "0"
        ' or "1" character is converted to a Boolean, which Option Strict Off allows.
        If tableCode.Length >= 8 Then
            rdoSetuzokuOn.Checked = tableCode.Substring(7, 1)       '接続
            rdoTuushinOn.Checked = tableCode.Substring(6, 1)        '通信
            rdoComputerOn.Checked = tableCode.Substring(5, 1)       'コンピュータ名
            rdoSmsidOn.Checked = tableCode.Substring(4, 1)          'ＳＭＳ＿ＩＤ
            rdoFtpOn.Checked = tableCode.Substring(3, 1)            'ＦＴＰ
        Else
            rdoSetuzokuOn.Checked = True        '接続
            rdoTuushinOn.Checked = True         '通信
            rdoComputerOn.Checked = True        'コンピュータ名
            rdoSmsidOn.Checked = True           'ＳＭＳ＿ＩＤ
            rdoFtpOn.Checked = True             'ＦＴＰ
        End If

        ' The stored text is converted straight to Boolean, so "-1" or "1" gives True and "0"
        ' gives False. An empty value defaults to on.
        tableCode = CSmsdb.GetRalbetoCode(1001, 12, 1)
        'システム利用可
        If tableCode <> "" Then
            rdoSystemOn.Checked = tableCode
        Else
            rdoSystemOn.Checked = True
        End If

        'ログ出力
        rbnLogOn.Checked = System.IO.File.Exists(SETTING_LOG)
        'リアルタイム送信
        rbnRealOn.Checked = System.IO.File.Exists(SETTING_REAL)

        'ＪＷＮＥＴ処分方法
        edtJwnetKind.Text = ""
        ' Builds a comma-separated list of the non-zero code numbers under id 1013, then trims the
        ' trailing comma. For example, rows 0, 3 and 5 give "3,5".
        Using taJW As New dsAspDataTableAdapters.RALBETO_CODETableAdapter
            tb = taJW.GetDataByID(1013)
            For Each tr In tb
                If tr.CODE_NO <> 0 Then
                    edtJwnetKind.Text &= tr.CODE_NO.ToString & ","
                End If
            Next
            If edtJwnetKind.Text.Length > 0 Then
                edtJwnetKind.Text = edtJwnetKind.Text.Substring(0, edtJwnetKind.Text.Length - 1)
            End If
        End Using

        '最終処分の手入力可
        rbnLastOn.Checked = (Val(CSmsdb.GetRalbetoCode(1001, 15, 1)) <> 0)

        'トランザクション
        tableCode = CSmsdb.GetRalbetoCode(1001, 16, 1)
        ' CInt fails on non-numeric text. Any number other than 1 or 2 selects rbnTransOff.
        If tableCode <> "" Then
            Select Case CInt(tableCode)
                Case 1
                    rbnTransOn.Checked = True
                Case 2
                    rbnVersion.Checked = True
                Case Else
                    rbnTransOff.Checked = True
            End Select
        Else
            rbnVersion.Checked = True
        End If

    End Sub
End Class
