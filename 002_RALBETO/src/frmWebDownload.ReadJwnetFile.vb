' Reads a Shift-JIS, comma-separated Jwnet result file line by line and routes each record, by the
' layout code in its first field, to a matching SetdtXxx_ routine that stores the data. Header
' records hr1 and hr2 check a status field and clear the current key. r18 and r35 records set that
' key from the last row of m_dtR18, and the r-records and e01 error records that follow are stored
' against it. The by-reference iOver holds a count parsed from a CA error code and drops as r18
' and r35 records arrive, while sMsg gathers messages for the caller. A progress bar moves one
' step per line and is hidden at the end.
Option Strict On

Partial Public Class frmWebDownload
    Inherits System.Windows.Forms.Form

#Region "＜Jwnet取り込み関数＞"

    ''' <summary>
    ''' Jwnetファイルの内容を、Jwnet機器別取込み処理
    ''' </summary>
    Private Function ReadJwnetFile_(ByVal sFile As String, ByRef iOver As Integer, ByRef sMsg As String) As Boolean

        ' Starts as True. Only the e01 branch sets False, so a missing file, an hr1 or hr2 stop,
        ' or a caught exception still returns True.
        ReadJwnetFile_ = True

        If System.IO.File.Exists(sFile) = True Then
            Dim sLine() As String = Nothing         ' 行単位データ
            Dim sData() As String = Nothing         ' 登録データ格納
            Dim dvJwnet As DataView = Nothing

            Dim inKeyNum As Integer = 0             '契約番号
            Dim intSName As Integer = 0             ' カウンタ

            Dim decMno As Decimal = 0               '物件番号

            Dim taJwnet As New dsAspDataTableAdapters.msjwnetTableAdapter

            If CSmsdb.IsExistsTable(S_TABLE) = True Then
                ' Only filled when the table exists; otherwise Nothing is passed on to SetdtR35_.
                ' The query is given the time 200 days before now.
                dvJwnet = taJwnet.GetDataByEntry(Now.AddDays(-200)).DefaultView
            End If

            Try
                ' ファイル読込み
                sMsg = ""
                ' Shift JIS
                Using sr As New System.IO.StreamReader(sFile, System.Text.Encoding.GetEncoding("Shift-JIS"))
                    ' Splitting on CRLF leaves an empty last element when the file ends with a
                    ' newline. Its first field is "", which matches no case and is skipped.
                    sLine = Split(sr.ReadToEnd(), vbNewLine)
                End Using

                ' 進捗最大数を決定（１行１件の扱いとす）
                doProgressStyle_(ProgressBarStyle.Blocks, sLine.GetLength(0))

                For Each sDataLine As String In sLine
                    ' The progress maximum is the line count, so this gives one step per line,
                    ' blank lines included.
                    doProgressValue_()
                    ' Counts 1-based lines so the error message can name the line that failed.
                    intSName += 1

                    ' カンマ区切りを分解
                    sData = sDataLine.Split(","c)
                    ' ダブルクォーテーション削除
                    sData = Array.ConvertAll(sData, New System.Converter(Of String, String)(AddressOf m_cWeb.CutQuot_))
                    ' Lets the form repaint the progress bar during a long file.
                    System.Windows.Forms.Application.DoEvents()

                    Select Case sData(0).ToLower
                        Case "hr1"
                            inKeyNum = 0
                            decMno = 0
                            ' A line shorter than ten fields throws here and ends in the Catch
                            ' below. Status "1" only adds a message and reading goes on; "0" and
                            ' "3" go on silently.
                            Select Case sData(9)
                                Case "0"
                                    'Jwnet運用時間帯

                                Case "1"
                                    sMsg &= "ＪＷＮＥＴ送受信に失敗しました" & vbNewLine
                                Case "3"
                                    'ＪＷＮＥＴ送受信成功 
                                    '通常のダウンロード処理

                                Case Else
                                    'Jwnet未定義障害
                                    sMsg &= "ＪＷＮＥＴ送受信は未定義障害です" & vbNewLine
                                    ' Stops reading but leaves the return value True.
                                    Exit For
                            End Select

                        Case "hr2"
                            inKeyNum = 0
                            decMno = 0
                            Select Case sData(5)
                                Case "0", "1"

                                Case Else
                                    '加入者番号 ： {0} の未定義障害が発生しました
                                    sMsg &= "加入者番号　：　" & sData(2) & "　の未定義障害が発生しました" & vbNewLine
                                    Exit For
                            End Select

                        Case "r02"
                            ' データ設定
                            SetdtR02_(sData, decMno)

                        Case "r04"
                            ' データ設定
                            SetdtR04_(sData, decMno)

                        Case "r05"
                            ' データ設定
                            SetdtR05_(sData, decMno)

                        Case "r06"
                            ' データ設定
                            SetdtR06_(sData, decMno)

                        Case "r08"
                            ' データ設定
                            SetdtR08_(sData, decMno)

                        Case "r13"
                            ' データ設定
                            SetdtR13_(sData, decMno, True)

                        Case "r16"

                        Case "r17"

                        Case "r18"
                            ' データ設定
                            ' 湯沸器：物件情報
                            ' if があふれる件数を取得
                            If iOver > 0 Then
                                ' Each r18 or r35 record uses up one of the counted overflow
                                ' entries. For example, after CA00003, three such records bring
                                ' iOver back to 0.
                                iOver -= 1
                            End If

                            SetdtR18_(sData)
                            ' KEYNO セット
                            inKeyNum = m_dtR18.Item(m_dtR18.Count - 1).web_KeyNum
                            decMno = m_dtR18.Item(m_dtR18.Count - 1).Mno

                        Case "r19"
                            ' データ設定
                            SetdtR19_(sData, decMno)

                        Case "r32"
                            ' データ設定
                            SetdtR32_(sData, decMno)

                        Case "r33"

                        Case "r34"

                        Case "r35"
                            ' データ設定
                            ' 申込者情報（主契約者）

                            If iOver > 0 Then
                                iOver -= 1
                            End If

                            SetdtR35_(sData, dvJwnet)

                            ' KEYNO セット
                            inKeyNum = m_dtR18.Item(m_dtR18.Count - 1).web_KeyNum
                            decMno = m_dtR18.Item(m_dtR18.Count - 1).Mno

                        Case "e01"
                            Select Case sData(2)
                                Case "EB50005"

                                ' These are string ranges compared character by character, so
                                ' "EE01010" falls inside and "EE01014" does not.
                                Case "EE01001" To "EE01013"
                                    'ＥＤＩ接続情報障害（ＨＲ１）
                                    sMsg &= "ＥＤＩ接続情報障害（ＨＲ１）" & vbNewLine
                                    sMsg &= sData(2) & vbNewLine
                                    ' Exiting here skips SetdtE01_, so this error record is not
                                    ' stored.
                                    ReadJwnetFile_ = False
                                    Exit For

                                Case "EE02001" To "EE02011"
                                    'ＥＤＩ加入者情報障害（ＨＲ２）
                                    sMsg &= "ＥＤＩ加入者情報障害（ＨＲ２）" & vbNewLine
                                    sMsg &= sData(2) & vbNewLine
                                    ReadJwnetFile_ = False
                                    Exit For

                                Case "CA00000" To "CA99999"
                                    ' Jwnet利用可能数超え

                                    ' if があふれる件数を取得
                                    Integer.TryParse(sData(2).Replace("CA", ""), iOver)

                                ' Unknown codes mark failure but reading continues, and the record
                                ' is still stored below.
                                Case Else
                                    ' エラー
                                    ReadJwnetFile_ = False

                            End Select

                            ' データ設定
                            SetdtE01_(sData, inKeyNum, decMno)

                    End Select
                Next

            Catch ex As Exception
                '* データが不正 *
                sMsg = "レイアウト番号：" & If(sData IsNot Nothing AndAlso sData.Length > 0, sData(0), "") & vbNewLine
                ' sData still holds the line being parsed when the exception was raised, so these
                ' fields identify it.
                sMsg = sMsg & "機能番号：" & If(sData IsNot Nothing AndAlso sData.Length > 1, sData(1), "") & vbNewLine
                sMsg = sMsg & "行番号：" & intSName.ToString() & vbNewLine & vbNewLine
                ' Assigning sMsg here replaces any messages gathered before the failure.
                sMsg = sMsg & ex.Message
                MessageBox.Show(sMsg, WEBDOWN_MSG_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try
        End If

        ' Jwnet進捗表示クリア
        pgbMani.Visible = False

    End Function

    ''' <summary>
    ''' 該当物件にJwnet連絡票情報R35が含まれているかを調査する
    ''' </summary>
    Private Function WhereJwnetChangeR35_(ByVal dvJwnet As DataView, ByVal drR18 As dsSanpaiWEB.dtR18Row) As Integer

        ' Returns 0 whatever view and row are passed.
        WhereJwnetChangeR35_ = 0

    End Function


#End Region

End Class
