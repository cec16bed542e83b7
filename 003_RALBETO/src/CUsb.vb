' Validates a license medium: a removable drive, or a local settings file backed by registry
' values, must carry a fixed-size file whose volume label, file system, timestamps and leading key
' match the constants below. Check(iSoft, sDrv) resets state, tries IsLocal_ when enabled, then
' scans removable drives through CheckVolume_, CheckFile_ and Read_, with ReadByC_ as a native
' fallback. Success leaves Drive, ID and GUID set, and ErrMsg reports failures using the shared
' m_sErr and m_bJapCal fields. Save writes the file through SaveFile_ and stamps the times that
' CheckFile_ later demands. PutDB and DeleteDB key their SQL rows on m_iSoft and m_sGUID, so they
' must run after Check or Save has filled those fields.
Imports System.IO
Imports System.Text
Imports Microsoft.Win32
Imports System.Data.SqlClient
Public Class CUsb
#Region "Parameters"
    ''' <summary>
    ''' CheckVolume_ compares the upper-cased volume label with this value, so it must stay upper
    ''' case to ever match.
    ''' </summary>
    Public Const PT_VOLUME As String = "RALBETO-SOFT"
    ''' <summary>
    ''' CheckFile_ compares the creation and last-write dates, formatted as yyyy/MM/dd, with this
    ''' text, and Save stamps the same value from its own literal, so the two must change together.
    ''' </summary>
    Public Const PT_DATE As String = "2008/11/23"
    ''' <summary>
    ''' CheckFile_ compares the HH:mm:ss part of both file times with this, and Save stamps the
    ''' matching literal.
    ''' </summary>
    Public Const PT_TIME As String = "21:23:32"
    Public Const PT_FILE As String = "UsbCor.dat"
    ''' <summary>
    ''' Save adds this many milliseconds to the creation time only, and CheckFile_ requires exactly
    ''' this creation millisecond while never checking last-write milliseconds.
    ''' </summary>
    Public Const PT_SECMIL As Integer = 320
    ''' <summary>
    ''' CheckVolume_ compares the upper-cased DriveFormat with this.
    ''' </summary>
    Private Const PT_SYSTEM As String = "FAT32"
    ''' <summary>
    ''' Reverse_ turns this text into the key bytes that SaveFile_ writes first and Read_ compares
    ''' byte by byte.
    ''' </summary>
    Private Const PT_ITEM As String = "RALBETO Data."
    ''' <summary>
    ''' Written as the second Int32 after the ID, and Read_ reads it and discards it.
    ''' </summary>
    Private Const PT_DUMMY As Integer = 333
    ''' <summary>
    ''' CheckFile_ rejects any file whose length differs from this exact byte count.
    ''' </summary>
    Private Const PT_SIZE As Integer = 64
#End Region

#Region "Variables"
    ' 一般プロパティ
    Private m_iSoft As Integer = 0
    ''' <summary>
    ''' Set by Read_ or ReadByC_. Zero means no valid file was read, and CheckFile_ masks it with
    ''' m_iSoft.
    ''' </summary>
    Private m_iID As Integer = 0
    ''' <summary>
    ''' Holds the root string of the drive that passed Check, or DRV_LOCAL after a local pass, and
    ''' is empty after a failure.
    ''' </summary>
    Private m_sDrv As String = ""
    Private m_sGUID As String = ""
    ''' <summary>
    ''' Holds the reason for the last failure. CheckFile_ also tests it against ERR_EX to decide
    ''' whether to retry with the native reader.
    ''' </summary>
    Private m_sErr As String = ""
    ''' <summary>
    ''' SaveFile_ writes this value. Read_ loads it only when the third flag byte is 1, and
    ''' ReadRegKey_ compares it with the registry RO value.
    ''' </summary>
    Private m_iRo As Integer = 0
    '
    Private m_bChkLocal As Boolean = True
    ''' <summary>
    ''' When set, IsLocal_ and Check also show each step in a message box, in addition to writing
    ''' the log.
    ''' </summary>
    Private m_bDebug As Boolean = False
    '
    Private m_bJapCal As Boolean = False
    Private m_bSave As Boolean = False
#End Region

#Region "Properties"
    Public Property Soft() As Integer
        Get
            Return m_iSoft
        End Get
        Set(ByVal value As Integer)
            m_iSoft = value
        End Set
    End Property
    ''' <summary>
    ''' SaveFile_ writes this value into the file, so set it before calling Save.
    ''' </summary>
    Public Property ReadOnlyID() As Integer
        Get
            Return m_iRo
        End Get
        Set(ByVal value As Integer)
            m_iRo = value
        End Set
    End Property
    Public ReadOnly Property Drive() As String
        Get
            Return m_sDrv
        End Get
    End Property
    Public ReadOnly Property ID() As Integer
        Get
            Return m_iID
        End Get
    End Property
    Public Property GUID() As String
        Get
            Return m_sGUID
        End Get
        Set(ByVal value As String)
            m_sGUID = value
        End Set
    End Property
    Public ReadOnly Property Err() As String
        Get
            Return m_sErr
        End Get
    End Property
    Public WriteOnly Property ChkLocal() As Boolean
        Set(ByVal value As Boolean)
            m_bChkLocal = value
        End Set
    End Property
    Public WriteOnly Property Debug() As Boolean
        Set(ByVal value As Boolean)
            m_bDebug = value
        End Set
    End Property
#End Region

#Region "Public"
    ''' <summary>
    ''' sDrv is joined directly to the file name, so it must be a root ending in a separator, such
    ''' as "E:\". With bNew True a fresh GUID replaces m_sGUID; otherwise the current m_sGUID is
    ''' written. Both success and failure are reported in a message box.
    ''' </summary>
    Public Function Save(ByVal sDrv As String, ByVal iID As Integer, ByVal bNew As Boolean) As Boolean
        ' 設置済USBの存在するドライブを設定
        Dim sFile As String = sDrv & PT_FILE
        '
        ' USBファイルを作成
        If Not SaveFile_(sFile, iID, bNew) Then
            Return False
        End If
        '
        ' 日付を設定
        Dim bRet As Boolean = False
        ' Both times are parsed from the same text as PT_DATE and PT_TIME. For example, creation
        ' becomes that time plus 320 ms and last-write the same second with 0 ms, which is exactly
        ' what CheckFile_ tests.
        Try
            Dim dt As Date = "2008/11/23 21:23:32"
            Dim dtc As Date = "2008/11/23 21:23:32"
            dtc = dtc.AddMilliseconds(PT_SECMIL)
            File.SetCreationTime(sFile, dtc)
            File.SetLastWriteTime(sFile, dt)
            ' Attributes are applied after the times. SaveFile_ deletes any earlier copy first, so
            ' each Save starts from a fresh file.
            File.SetAttributes(sFile, FileAttributes.System Or FileAttributes.Hidden)
            MsgBox("ファイルの設定を更新しました。", MsgBoxStyle.Information, "確認")
            bRet = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "エラー")
            bRet = False
        End Try
        Return bRet
    End Function
    ''' <summary>
    ''' iSoft -1 accepts any file ID in CheckFile_, and only iSoft &gt; 0 enables the local check.
    ''' An empty sDrv scans every removable drive; otherwise only the drive whose root string equals
    ''' sDrv exactly is examined.
    ''' </summary>
    Public Function Check(ByVal iSoft As Integer, ByVal sDrv As String) As Boolean
        ' パラメータを初期化
        m_sDrv = ""
        m_sGUID = ""
        m_sErr = ""
        m_iSoft = iSoft
        m_bJapCal = False
        '
        '【2012/01/06】
        Me.m_bSave = File.Exists(My.Application.Info.DirectoryPath & "\UsbCor.Sav")
        '
        ' 日本個別対応　上
        If System.Globalization.CultureInfo.CurrentCulture.Calendar.GetType().Name = "JapaneseCalendar" Then
            m_bJapCal = True
            Return False
        End If
        '
        If iSoft > 0 AndAlso m_bChkLocal Then
            WriteLog_("/// Start Check Local　///")
            If IsLocal_() Then
                Return True
            Else
                If m_bDebug Then
                    MsgBox("IsLocal_() -> False")
                End If
                WriteLog_("IsLocal_() -> False")
            End If
        End If
        '
        ' USBが挿入されていないなら終了
        '
        If Not IsUsbOn_() Then
            m_sErr = "Non Removable"
            Return False
        End If
        '
        ' 設置済USBの存在するドライブを設定
        Dim bRet As Boolean = False
        Try
            '
            ' 登録済みドライブが空なら全てのドライブ
            '
            For Each di As DriveInfo In DriveInfo.GetDrives()
                '
                ' リムーバブル・生存チェック
                '
                If di.DriveType = DriveType.Removable Then
                    '
                    ' 登録済みドライブが空なら全てのドライブ
                    '
                    If String.IsNullOrEmpty(sDrv) Then
                        '
                        ' USBファイルをチェック
                        '
                        bRet = CheckVolume_(di)
                    Else
                        ' This is an exact, case-sensitive string match against the root path,
                        ' e.g. "E:\", so "e:\" or "E:" never matches.
                        If di.RootDirectory.ToString = sDrv Then
                            '
                            ' USBファイルをチェック
                            '
                            bRet = CheckVolume_(di)
                        End If
                    End If
                    '
                    ' チェックがOKならドライブを設定
                    '
                    If bRet Then
                        m_sDrv = di.RootDirectory.ToString
                        Exit For
                    End If
                End If
            Next
        Catch ex As Exception
            ' Exceptions such as a drive vanishing mid-scan end the whole scan as a failure, with
            ' the message kept for ErrMsg.
            m_sErr = ex.Message
            bRet = False
        End Try
        '
        ' リターン
        '
        Return bRet
    End Function
    ''' <summary>
    ''' Only confirms that the file still exists where the earlier Check(iSoft, sDrv) found it, so
    ''' it must be called after that overload. For DRV_LOCAL it looks at the fixed local path
    ''' instead of a drive root.
    ''' </summary>
    Public Function Check() As Boolean
        Dim sFile As String = m_sDrv & PT_FILE
        If m_sDrv = DRV_LOCAL Then
            sFile = "C:\Soft\RALBETO\Dat\Setting\UsbCor.dat"
        End If
        Dim bRet As Boolean = False
        Try
            bRet = File.Exists(sFile)
        Catch ex As Exception
            bRet = False
        End Try
        Return bRet
    End Function
    ''' <summary>
    ''' Always returns False, so a caller can write Return ErrMsg(). iErr 0 chooses between the
    ''' calendar, local and missing-drive texts. 1 gives the abnormal-drive text, and any other
    ''' value shows an empty message. m_sErr is appended as detail when it is set.
    ''' </summary>
    Public Function ErrMsg(Optional ByVal iErr As Integer = 0) As Boolean
        Dim sMsg As String = ""
        Select Case iErr
            Case 0
                If m_bJapCal Then
                    sMsg = "和暦はサポート外です。"
                Else
                    If m_sDrv = DRV_LOCAL Then
                        sMsg = "プロテクトの解除に失敗しました。"
                    Else
                        sMsg = "指定のUSBが挿入されていません。"
                    End If
                End If
                sMsg = sMsg & "プログラムを終了します。"
                If m_sErr <> "" Then
                    sMsg = sMsg & vbCrLf + vbCrLf + m_sErr
                End If
            Case 1
                sMsg = "異常なUSBが見つかりました。このソフトを再起動してください。" & vbCrLf + vbCrLf + _
                    "再起動後、このメッセージが表示される場合は、" & vbCrLf + _
                    "お手数ですが、サポートセンターまでお問い合わせください。"
                If m_sErr <> "" Then
                    sMsg = sMsg & vbCrLf + vbCrLf + m_sErr
                End If
        End Select
        MsgBox(sMsg, MsgBoxStyle.Critical Or MsgBoxStyle.MsgBoxSetForeground, My.Application.Info.Title)
        Return False
    End Function
    ''' <summary>
    ''' Reads the GUID without validating the file. A missing file or any read error gives "", and a
    ''' file shorter than needed gives a shorter string, because ReadBytes returns fewer bytes near
    ''' the end.
    ''' </summary>
    Public Function GetGUID(ByVal sDrv As String) As String
        Dim sFile As String = sDrv & PT_FILE
        If Not File.Exists(sFile) Then
            Return ""
        End If
        '
        ' ファイルの読み込み
        '
        Dim sTmp As String = ""
        Try
            Using br As BinaryReader = New BinaryReader(File.Open(sFile, FileMode.Open))
                br.ReadBytes(24)
                Dim aBuffer As Byte() = br.ReadBytes(36)
                sTmp = Encoding.GetEncoding("Shift-JIS").GetString(aBuffer)
            End Using
        Catch ex As Exception
            sTmp = ""
        End Try
        Return sTmp
    End Function
    ''' <summary>
    ''' CountDB_ returning -1 (the database is unreachable) counts as success. Zero rows inserts
    ''' n_err 0 and creates the local marker file. N existing rows inserts another row with n_err N
    ''' (e.g. a third registration stores 2), ignores that insert's result, and succeeds only if
    ''' this machine already holds the marker from the first registration.
    ''' </summary>
    Public Function PutDB(ByVal sCon As String) As Boolean
        '
        ' 存在チェック
        '
        Dim iFound As Integer = CountDB_(sCon)
        Select Case iFound
            Case -1
                Return True
            Case 0
                Dim bRet As Boolean = False
                bRet = InsertDB_(sCon, 0)
                LocalFile_(True)
                Return bRet
            Case Else
                InsertDB_(sCon, iFound)
                Dim bRet As Boolean = False
                If File.Exists(GetLocalFile_) Then
                    bRet = True
                End If
                Return bRet
            End Select
    End Function
    ''' <summary>
    ''' The marker file is removed first, whatever the database outcome. Success means only that the
    ''' statement ran, so deleting zero rows still returns True.
    ''' </summary>
    Public Function DeleteDB(ByVal sCon As String) As Boolean
        LocalFile_(False)
        '
        ' DELETE
        '
        Dim sSql As String = "DELETE FROM ralbeto.T_usb WHERE (s_guid = @guid And id = " & m_iSoft.ToString
        sSql = sSql & ")"
        Dim bRet As Boolean = False
        Try
            Using cn As SqlConnection = New SqlConnection(sCon)
                cn.Open()
                Using cmd As SqlCommand = New SqlCommand("", cn)
                    cmd.CommandText = sSql
                    cmd.Parameters.AddWithValue("@guid", If(m_sGUID, ""))
                    cmd.ExecuteNonQuery()
                    bRet = True
                    Return bRet
                End Using
            End Using
        Catch ex As Exception
            bRet = False
        End Try
        Return bRet
    End Function
#End Region

#Region "private"
    Const RALBETO_SETTING As String = "C:\Soft\RALBETO\Dat\Setting\"
    ''' <summary>
    ''' The marker name comes from the soft ID; for example, soft 5 gives "5.usb" in the settings
    ''' folder.
    ''' </summary>
    Private Function GetLocalFile_() As String
        Return RALBETO_SETTING & m_iSoft.ToString & ".usb"
    End Function
    Private Sub LocalFile_(ByVal bSave As Boolean)
        Dim sFile As String = GetLocalFile_()
        Try
            If bSave Then
                ' Close releases the handle at once, so later File.Exists and Delete calls on the
                ' marker are not blocked. Errors are swallowed.
                File.Create(sFile).Close()
            Else
                ' Excel Sheet Error Fix
                System.Threading.Thread.Sleep(10)
                Try
                    File.Delete(sFile)
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Returns -1 on any connection or query failure, keeping it distinct from a genuine count of
    ''' 0. The scalar result is converted implicitly to Integer.
    ''' </summary>
    Private Function CountDB_(ByVal sCon As String) As Integer
        Dim iCnt As Integer = 0
        Try
            Using cn As SqlConnection = New SqlConnection(sCon)
                cn.Open()
                Using cmd As SqlCommand = New SqlCommand("", cn)
                    cmd.CommandText = "SELECT COUNT(*) AS Num FROM ralbeto.T_usb WHERE (s_guid = @guid And id = " & m_iSoft.ToString & ")"
                    cmd.Parameters.AddWithValue("@guid", If(m_sGUID, ""))
                    iCnt = cmd.ExecuteScalar()
                End Using
            End Using
        Catch ex As Exception
            iCnt = -1
        End Try
        Return iCnt
    End Function
    ''' <summary>
    ''' iErr is stored in n_err. n_cnt, param and u_tanto are fixed at 0, and u_date takes the
    ''' server's getdate().
    ''' </summary>
    Private Function InsertDB_(ByVal sCon As String, ByVal iErr As Integer) As Boolean
        Dim bRet As Boolean = False
        Dim sUsr As String = GetUserPcName_()
        Dim sSql As String = ""
        Try
            Using cn As SqlConnection = New SqlConnection(sCon)
                cn.Open()
                Using cmd As SqlCommand = New SqlCommand("", cn)
                    '
                    ' INSERT
                    '
                    sSql = "INSERT INTO ralbeto.T_usb(id, s_guid, s_user, n_err, n_cnt, param, u_date, u_tanto) VALUES("
                    sSql = sSql & m_iSoft.ToString & ", @guid, @user, " & iErr.ToString
                    sSql = sSql & ", 0, 0, getdate(), 0)"
                    cmd.CommandText = sSql
                    cmd.Parameters.AddWithValue("@guid", If(m_sGUID, ""))
                    cmd.Parameters.AddWithValue("@user", sUsr)
                    cmd.ExecuteNonQuery()
                    bRet = True
                End Using
            End Using
        Catch ex As Exception
            bRet = False
        End Try

        Return bRet
    End Function
    Private Function GetUserPcName_() As String
        Dim sRet As String = ""
        Try
            ' Builds tab-separated user, machine and drive, e.g. "E:" taken from "E:\". When
            ' m_sDrv is DRV_LOCAL ("9") or empty, Substring(0, 2) throws and the whole value
            ' becomes "".
            sRet = Environment.UserName & vbTab & Environment.MachineName & vbTab & m_sDrv.Substring(0, 2)
        Catch ex As Exception
            sRet = ""
        End Try
        Return sRet
    End Function
    ''' <summary>文字列をShift-JISに変換し、各バイトの上下4ビットを入れ替えて返す</summary>
    ''' <param name="sStr">対象文字列</param>
    ''' <returns>変換されたバイト配列</returns>
    Private Function Reverse_(ByVal sStr As String) As Byte()
        Dim sj As System.Text.Encoding = Encoding.Unicode
        Dim jis As System.Text.Encoding = Encoding.GetEncoding("Shift-JIS")
        Dim aStr As Byte() = sj.GetBytes(sStr)
        '
        ' Unicode文字列を Shift-JIS文字列に変換する,
        Dim bStr As Byte() = Encoding.Convert(sj, jis, aStr)
        '
        ' 各バイトの上下4ビットを入れ替える
        Dim l As Integer = bStr.Length
        Dim reverseBytes As Byte() = New Byte(l - 1) {}
        For i As Integer = 0 To l - 1
            ' Swaps the nibbles of each byte, e.g. 0x4A gives ku 0x4 and kl 0xA, which become
            ' 0xA4. kl << 4 is at most 240 and adding ku is at most 255, so the Byte arithmetic
            ' never overflows.
            Dim ku As Byte = bStr(i) >> 4
            Dim kl As Byte = bStr(i) And CByte(15)
            reverseBytes(i) = (kl << 4) + ku
        Next i
        Return reverseBytes
    End Function
    Private Function DetRand_() As UInteger
        Dim ran As New Random()
        Dim bytes(3) As Byte
        ran.NextBytes(bytes)
        Dim ret As UInteger = 332211
        Try
            ret = CUInt(CInt(bytes(0)) << 23) + CUInt(CInt(bytes(1)) << 16) + CUInt(CInt(bytes(2)) << 8) + bytes(3)
        Catch ex As Exception
        End Try
        Return ret
    End Function
    ''' <summary> ファイルを保存 </summary>
    ''' <param name="sFile">ファイル名</param>
    ''' <param name="iID">ソフトID</param>
    ''' <param name="bNew">新規か上書きか</param>
    ''' <returns>ファイル保存成否</returns>
    Private Function SaveFile_(ByVal sFile As String, ByVal iID As Integer, ByVal bNew As Boolean) As Boolean
        If File.Exists(sFile) Then
            Try
                File.Delete(sFile)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "エラー")
                Return False
            End Try
        End If

        Dim aKey As Byte() = Reverse_(PT_ITEM)
        Dim aDmy As Byte() = New Byte(2) {}
        ' A third flag byte of 1 tells Read_ to take the following Int32 as the read-only ID.
        aDmy(2) = 1
        Dim sj As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift-JIS")
        Dim aSoft As Byte()
        aSoft = sj.GetBytes("bhif")
        Dim aGuid As Byte()
        If bNew Then
            Dim g As Guid
            g = System.Guid.NewGuid()
            ' Guid.ToString() gives the 36-character hyphenated form, which yields 36 single-byte
            ' characters, matching the 36-byte GUID read in Read_. A reused m_sGUID must keep that
            ' length to preserve the layout.
            aGuid = sj.GetBytes(g.ToString())
            m_sGUID = g.ToString()
        Else
            aGuid = sj.GetBytes(m_sGUID)
        End If
        Try
            Using bw As BinaryWriter = New BinaryWriter(File.Open(sFile, FileMode.Create))
                bw.Write(aKey, 0, aKey.Length)
                bw.Write(iID)
                bw.Write(PT_DUMMY)
                bw.Write(aDmy, 0, aDmy.Length)
                bw.Write(m_iRo)
                bw.Write(aGuid, 0, aGuid.Length)
                bw.Write(aSoft, 0, aSoft.Length)
                bw.Flush()
            End Using
            Return True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "エラー")
            ' Clears the GUID so that a failed save does not leave a newly generated value behind
            ' for PutDB.
            m_sGUID = ""
            Return False
        End Try
    End Function
    ''' <summary> リムーバブルが存在するかをチェック </summary>
    ''' <returns>システムが認識しているリムーバブル数が1以上か否か</returns>
    Private Function IsUsbOn_() As Boolean
        Dim iCnt As Integer = 0
        For Each di As DriveInfo In DriveInfo.GetDrives()
            '
            ' リムーバブル・生存チェック
            '
            If di.DriveType = DriveType.Removable AndAlso di.IsReady Then
                iCnt = iCnt + 1
            End If
        Next
        Return iCnt > 0
    End Function
    ''' <summary> 文字列の右にNULLがあればそこでトリムする </summary>
    ''' <param name="sStr">対象文字列</param>
    ''' <returns>NULLがあればそれより前の文字列</returns>
    Private Function RTrim_(ByVal sStr As String) As String
        Dim sRet As String = RTrim(sStr)
        ' RTrim only strips trailing spaces, so a buffer that ends in a NUL is cut at the first
        ' NUL instead. For example, "abc" + NUL + padding + NUL becomes "abc".
        Dim iPos As Integer = InStr(sRet, vbNullChar)
        If iPos > 0 Then
            sRet = Left(sRet, iPos - 1)
        End If
        Return sRet
    End Function
    ''' <summary> USBから読み込む </summary>
    ''' <param name="sFile">USBファイル</param>
    ''' <returns>USBファイルの開発者ID</returns>
    Private Declare Function scCheckUsbCorDat Lib "RALBETO_Core.dll" Alias "_scCheckUsbCorDat@12" _
        (ByVal sFile As String, _
        ByVal sGUID As String, _
        ByVal iMsg As Integer) As Integer

    ''' <summary> USBから読み込む(Win64) </summary>
    ''' <param name="sFile">USBファイル</param>
    ''' <returns>USBファイルの開発者ID</returns>
    Private Declare Function scCheckUsbCorDat64 Lib "RALBETO_Core64.dll" Alias "scCheckUsbCorDat" (ByVal sFile As String, ByVal sGUID As String, ByVal iMsg As Integer) As Integer

    ''' <summary>
    ''' Picks the 32-bit or 64-bit library by pointer size (4 means a 32-bit process) and passes a
    ''' 128-space, NUL-terminated buffer for the routine to fill with the GUID. A positive return
    ''' becomes the ID. m_iRo is not set on this path, and a load failure lands in m_sErr.
    ''' </summary>
    Private Function ReadByC_(ByVal sFile As String) As Boolean
        Dim bRet As Boolean = False
        Try
            Dim sGUID As String = Space(128) & vbNullChar
            If System.IntPtr.Size = 4 Then
                m_iID = scCheckUsbCorDat(sFile & vbNullChar, sGUID, 1)
            Else
                m_iID = scCheckUsbCorDat64(sFile & vbNullChar, sGUID, 1)
            End If
            If m_iID > 0 Then
                m_sGUID = RTrim_(sGUID)
                bRet = True
            End If
        Catch ex As Exception
            m_sErr = ex.Message
            bRet = False
        End Try
        Return bRet
    End Function
    ''' <summary> USBから読み込む </summary>
    ''' <param name="sFile">USBファイル</param>
    ''' <returns>USBファイルの開発者ID</returns>
    Private Function Read_(ByVal sFile As String) As Integer
        Dim aCheck As Byte() = Reverse_(PT_ITEM)
        Dim iLen As Integer = aCheck.Length
        m_iID = 0
        m_iRo = 0
        m_sGUID = ""
        Try
            '
            ' ファイルの読み込み
            '
            Dim fs As FileStream = File.Open(sFile, FileMode.Open, FileAccess.Read)
            Dim aKey As Byte()
            Dim aCad As Byte()
            Using br As BinaryReader = New BinaryReader(fs)
                '
                ' キーを読み込む
                '
                aKey = br.ReadBytes(iLen)
                '
                ' 開発者IDと開発者を読み込む
                '
                m_iID = br.ReadInt32
                br.ReadInt32()
                Dim aDmy As Byte() = br.ReadBytes(3)
                Dim iRO As Integer = br.ReadInt32
                ' Files whose third flag byte is not 1 keep m_iRo at 0, so ReadRegKey_ then
                ' expects RO 0.
                If aDmy(2) = 1 Then
                    m_iRo = iRO
                End If
                aCad = br.ReadBytes(36)
            End Using
            '
            ' キーチェック
            '
            If m_iID > 0 Then
                ' The key is compared only when the ID is positive. The first differing byte
                ' zeroes the ID and records the reason.
                For i As Integer = 0 To iLen - 1
                    If aCheck(i) <> aKey(i) Then
                        m_sErr = "Bad RALBETO String"
                        m_iID = 0
                        Exit For
                    End If
                Next
            End If
            '
            ' GUIDの取得
            '
            If m_iID > 0 Then
                Dim sj As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift-JIS")
                m_sGUID = sj.GetString(aCad)
            End If
        Catch ex As Exception
            m_sErr = ERR_EX
            m_sGUID = ""
            m_iID = 0
            m_iRo = 0
        End Try
        Return m_iID
    End Function
    ''' <summary>
    ''' Checks run cheapest first: size, then creation date, time and millisecond, then last-write
    ''' date and time, and only then the content. Each mismatch records the value found, e.g. "Bad
    ''' Size: 70". The file must exist, because reading fi.Length throws otherwise, so callers test
    ''' existence first.
    ''' </summary>
    Private Function CheckFile_(ByVal sFile As String) As Boolean
        Dim fi As New FileInfo(sFile)

        ' サイズチェック
        If fi.Length <> PT_SIZE Then
            Return SetErr_("Bad Size: " & fi.Length.ToString)
        End If
        Dim sTmp As String

        ' 作成日付
        ' 日付チェック
        sTmp = Format(fi.CreationTime, "yyyy/MM/dd")
        If sTmp <> PT_DATE Then
            Return SetErr_("Bad CD: " & sTmp)
        End If
        ' 時刻チェック
        sTmp = Format(fi.CreationTime, "HH:mm:ss")
        If sTmp <> PT_TIME Then
            Return SetErr_("Bad CT: " & sTmp)
        End If
        ' ミリ秒チェック
        If fi.CreationTime.Millisecond <> PT_SECMIL Then
            Return SetErr_("Bad CS: " & fi.CreationTime.Millisecond.ToString)
        End If

        ' 最終更新日付
        ' 日付チェック
        sTmp = Format(fi.LastWriteTime, "yyyy/MM/dd")
        If sTmp <> PT_DATE Then
            Return SetErr_("Bad LD: " & sTmp)
        End If
        ' 時刻チェック
        sTmp = Format(fi.LastWriteTime, "HH:mm:ss")
        If sTmp <> PT_TIME Then
            Return SetErr_("Bad LT: " & sTmp)
        End If

        Dim iID As Integer
        iID = Read_(sFile)

        ' Only an exception inside Read_ triggers the native reader. A bad key or a zero ID fails
        ' immediately and keeps its reason.
        If iID = 0 Then
            If m_sErr = ERR_EX Then
                ' 例外発生時はC言語のDLLで読み込む
                If ReadByC_(sFile) Then
                    m_sErr = ""
                    iID = m_iID
                Else
                    If m_sErr = "" Then
                        m_sErr = "ID = 0, Read Error"
                    End If
                    Return False
                End If
            Else
                If m_sErr = "" Then
                    m_sErr = "ID = 0, Read Error"
                End If
                Return False
            End If
        End If

        If m_iSoft = -1 Then
            Return True
        Else
            ' m_iSoft acts as a bit mask over the file's ID. For example, ID 6 (110) with soft 4
            ' gives 4, which is True, while soft 1 gives 0, which fails.
            Dim bRet As Boolean = CBool(iID And m_iSoft)
            If Not bRet Then
                SetErr_("Bad Soft ID")
            End If
            Return bRet
        End If
    End Function
    ''' <summary>
    ''' Returns False so callers can record a reason and fail in one statement.
    ''' </summary>
    Private Function SetErr_(ByVal sMsg As String) As Boolean
        m_sErr = sMsg
        Return False
    End Function
    Private Function CheckVolume_(ByVal oDI As DriveInfo) As Boolean
        ' Tested first because VolumeLabel and DriveFormat throw on a drive that is not ready.
        If Not oDI.IsReady Then
            ' 未準備
            Return SetErr_("Drive Not Ready")
        End If

        ' ボリューム名チェック
        If UCase(oDI.VolumeLabel.ToString) <> PT_VOLUME Then
            Return SetErr_("Bad VolumeLabel")
        End If

        ' ファイルシステムチェック
        If UCase(oDI.DriveFormat) <> PT_SYSTEM Then
            Return SetErr_("Bad FileSystem")
        End If

        ' SMSUSBファイルが存在するか
        Dim sFile As String = oDI.RootDirectory.ToString & PT_FILE
        If Not File.Exists(sFile) Then
            Return SetErr_("Non File: " & oDI.RootDirectory.ToString)
        End If

        Return CheckFile_(sFile)
    End Function
    ''' <summary>
    ''' A missing key leaves regk Nothing, and a missing value also throws, so either case ends as
    ''' False. The stored name must equal the expected text exactly.
    ''' </summary>
    Private Function ReadRegCurUser_(ByVal bCurrentUser As Boolean) As Boolean
        Dim bRet As Boolean = False
        Dim regk As RegistryKey = Nothing
        Try
            If bCurrentUser Then
                regk = Registry.CurrentUser.OpenSubKey("SOFTWARE\Hone\Neko")
            Else
                regk = Registry.LocalMachine.OpenSubKey("SOFTWARE\Hone\Neko")
            End If
            Dim sUPC As String = regk.GetValue("Name").ToString
            bRet = sUPC = "Tama"
        Catch ex As Exception
            bRet = False
        Finally
            Try
                If Not regk Is Nothing Then
                    regk.Close()
                End If
            Catch ex1 As Exception
            End Try
        End Try
        Return bRet
    End Function
    ''' <summary>
    ''' Relies on CheckFile_ having just loaded m_iID and m_iRo. Both the registry ID and RO must
    ''' equal them, and the registry values are converted implicitly to Integer.
    ''' </summary>
    Private Function ReadRegKey_() As Boolean
        Dim bRet As Boolean = False
        Dim regk As RegistryKey = Nothing
        Try
            regk = Registry.LocalMachine.OpenSubKey("SOFTWARE\Toraya\Onaka")
            Dim sUPC As String = regk.GetValue("Name").ToString
            Dim iID As Integer = regk.GetValue("ID")
            If m_iID = iID Then
                Dim iRO As Integer = regk.GetValue("RO")
                bRet = m_iRo = iRO
            End If
        Catch ex As Exception
            bRet = False
        Finally
            Try
                If Not regk Is Nothing Then
                    regk.Close()
                End If
            Catch ex1 As Exception
            End Try
        End Try
        Return bRet
    End Function
    ''' <summary>
    ''' The order of steps is required: the file must pass CheckFile_ before ReadRegKey_ compares
    ''' the ID and RO it loaded, and the marker value is checked under the current user first, then
    ''' under the local machine. Success sets m_sDrv to DRV_LOCAL, which Check() and ErrMsg
    ''' recognize.
    ''' </summary>
    Private Function IsLocal_() As Boolean
        Dim sFile As String = "C:\Soft\RALBETO\Dat\Setting\UsbCor.dat"
        If Not File.Exists(sFile) Then
            Return False
        Else
            If m_bDebug Then
                MsgBox("File Exists Ok.")
            End If
            WriteLog_("File Exists Ok.")
        End If
        '
        Dim bRet As Boolean = CheckFile_(sFile)
        If Not bRet Then
            Return False
        Else
            If m_bDebug Then
                MsgBox("CheckFile() is Ok.")
            End If
            WriteLog_("CheckFile() is Ok.")
        End If
        '
        bRet = ReadRegKey_()
        If bRet Then
            If m_bDebug Then
                MsgBox("Toraya/Onaka is Ok.")
            End If
            WriteLog_("Toraya/Onaka is Ok.")
            bRet = ReadRegCurUser_(True)
            If bRet Then
                If m_bDebug Then
                    MsgBox("Hone/Neko CurrentUser is Ok.")
                End If
                WriteLog_("Hone/Neko CurrentUser is Ok.")
                m_sDrv = DRV_LOCAL
            Else
                bRet = ReadRegCurUser_(False)
                If bRet Then
                    If m_bDebug Then
                        MsgBox("Hone/Neko LocalMachine is Ok.")
                    End If
                    WriteLog_("Hone/Neko LocalMachine is Ok.")
                    m_sDrv = DRV_LOCAL
                End If
            End If
        End If
        '
        Return bRet
    End Function
#End Region
#Region "LOG"
    Private Function GetDir_() As String
        ' The log folder is created on demand, and "" is returned if that fails.
        Dim sDir As String = "C:\Soft\RALBETO\Dat\Log\Sys"
        Try
            If Not IO.Directory.Exists(sDir) Then
                IO.Directory.CreateDirectory(sDir)
            End If
        Catch ex As Exception
            sDir = ""
        End Try
        Return sDir
    End Function
    Private Function GetFileName_() As String
        ' The yyyyMMdd stamp gives one log file per local day.
        Return GetDir_() & "\Usb_" & Now.ToString("yyyyMMdd") & ".log"
    End Function
    Private Function WriteLog_(ByVal sLine As String) As Boolean
        Dim sFile As String = GetFileName_()
        If String.IsNullOrEmpty(sFile) Then
            Return False
        End If
        Dim bRet As Boolean = False
        Try
            ' Appends one Shift-JIS line per call. Callers ignore the result, so logging failures
            ' never affect a check.
            Using sw As StreamWriter = New StreamWriter(sFile, True, System.Text.Encoding.GetEncoding("Shift-JIS"))
                sw.WriteLine(sLine)
                sw.Flush()
            End Using
            bRet = True
        Catch ex As Exception
            bRet = False
        End Try
        Return bRet
    End Function
#End Region
#Region "Edit Setting"
    ''' <summary>
    ''' CheckFile_ compares m_sErr with this marker to tell a read exception apart from a bad key.
    ''' </summary>
    Public Const ERR_EX As String = "Exception by Read"
    ''' <summary>
    ''' This is stored in m_sDrv instead of a drive root. Being a single character, it can never
    ''' equal a root string such as "E:\".
    ''' </summary>
    Public Const DRV_LOCAL As String = "9"
#End Region
End Class
