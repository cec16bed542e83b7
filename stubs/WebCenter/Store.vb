' Stand-in for the vendor's web centre (and JWNET behind it): the state it keeps, in plain files.
' center.json holds the members, the send reservations and the JWNET registry (subscribers,
' manifests with the EDI numbers of their parties, notices); m<ralbeto_id>/t<table>.csv holds the
' rows each member uploaded, one line per row, values in the order the upload line carries them.
Imports System.IO
Imports System.Text
Imports System.Text.Json

Public Class Member
    Public Property ralbeto_id As Integer
    Public Property password As String = ""
    Public Property server As Integer = 2
    Public Property name As String = ""
End Class

Public Class Reservation
    Public Property yoyaku_id As Integer
    Public Property ralbeto_id As Integer
    Public Property key_num As Integer
    ''' <summary>1 = register, 2 = modify, 3 = cancel</summary>
    Public Property yoyaku_kbn As Integer
    ''' <summary>0 = reserved, 1 = sent, 2 = refused by JWNET</summary>
    Public Property status As Integer
    Public Property jwnet_code As String = ""
    Public Property jwnet_mno As String = ""
    Public Property reserv_date As String = ""
    Public Property jwnet_date As String = ""
    Public Property kukan As Integer
    Public Property pc As String = ""
    ''' <summary>3 = a report on a registered manifest (table 33 line): report_code 2000 final disposal report, 2100 its cancel</summary>
    Public Property jwnet_kbn As Integer
    Public Property report_code As String = ""
End Class

Public Class Subscriber
    Public Property edi_no As String = ""
    Public Property pass As String = ""
    Public Property name As String = ""
End Class

Public Class JwManifest
    Public Property mno As String = ""
    Public Property ralbeto_id As Integer
    Public Property key_num As Integer
    Public Property h_edi As String = ""
    Public Property t_edi As New List(Of String)
    Public Property s_edi As String = ""
    ''' <summary>yyyyMMdd: hand-over, registration, last update</summary>
    Public Property m_date As String = ""
    Public Property reg_date As String = ""
    Public Property upd_date As String = ""
    Public Property deleted As Integer
    ''' <summary>R18 fields by name (see Jwnet.R18_FIELDS)</summary>
    Public Property r18 As New Dictionary(Of String, String)
    ''' <summary>detail records (R02, R19, R04, R13, R05, R06, R08, R32), each a full field list</summary>
    Public Property details As New List(Of List(Of String))
End Class

Public Class JwNotice
    Public Property note_no As Long
    Public Property edi_no As String = ""
    Public Property note_cd As Integer
    ''' <summary>1 = important, 2 = information</summary>
    Public Property kind As Integer = 2
    Public Property note_date As String = ""
    Public Property note_time As String = ""
    Public Property mno As String = ""
    Public Property kukan As Integer
    Public Property connect1 As String = ""
    Public Property connect2 As String = ""
    Public Property connect3 As String = ""
    Public Property m_date As String = ""
    Public Property j_name As String = ""
    Public Property close_date As String = ""
    Public Property memo As String = ""
    Public Property viewed As Boolean
    ''' <summary>0 = open, 1 = approved, 2 = rejected (approval notices only)</summary>
    Public Property answer As Integer
End Class

Public Class CenterState
    Public Property members As New List(Of Member)
    Public Property subscribers As New List(Of Subscriber)
    Public Property manifests As New List(Of JwManifest)
    Public Property notices As New List(Of JwNotice)
    Public Property reservations As New List(Of Reservation)
    Public Property next_yoyaku_id As Integer = 1
    Public Property next_mno As Long = 20000000001
    Public Property next_note_no As Long = 1
End Class

''' <summary>Column names of the upload lines (columns.txt).</summary>
Public Class TableDef
    Public Table As Integer
    Public KeyCount As Integer = 1
    Public Extra As Integer
    Public Columns As String() = {}
End Class

Public Module Store
    Public ReadOnly Lock As New Object
    Public StateDir As String
    Public FtpRoot As String
    Public FtpUser As String = "html"
    Public FtpPass As String = ""
    Public State As CenterState
    Public Defs As New Dictionary(Of Integer, TableDef)
    Private ReadOnly Json As New JsonSerializerOptions With {.WriteIndented = True}
    Private ReadOnly m_dtStart As DateTime = DateTime.UtcNow

    Public Sub Init()
        StateDir = If(Environment.GetEnvironmentVariable("WEBCENTER_STATE"), "/var/lib/webcenter")
        FtpRoot = If(Environment.GetEnvironmentVariable("WEBCENTER_FTP_ROOT"), "/home/html")
        FtpPass = If(Environment.GetEnvironmentVariable("WEBCENTER_FTP_PASS"), "")
        Directory.CreateDirectory(StateDir)
        Dim sFile As String = Path.Combine(StateDir, "center.json")
        If Not File.Exists(sFile) Then
            File.Copy(Path.Combine(AppContext.BaseDirectory, "sample.json"), sFile)
        End If
        State = JsonSerializer.Deserialize(Of CenterState)(File.ReadAllText(sFile))
        For Each sLine As String In File.ReadAllLines(Path.Combine(AppContext.BaseDirectory, "columns.txt"))
            If sLine.StartsWith("#") OrElse sLine.Trim = "" Then Continue For
            Dim sF As String() = sLine.Split("|"c)
            Dim oDef As New TableDef With {.Table = CInt(sF(0)), .KeyCount = CInt(sF(1)), .Extra = CInt(sF(2))}
            If sF(3) <> "" Then oDef.Columns = sF(3).Split(","c)
            Defs(oDef.Table) = oDef
        Next
    End Sub

    Public Sub Save()
        Dim sFile As String = Path.Combine(StateDir, "center.json")
        File.WriteAllText(sFile & ".tmp", JsonSerializer.Serialize(State, Json))
        File.Move(sFile & ".tmp", sFile, True)
    End Sub

    ''' <summary>
    ''' Japan time. A run may set the clock: the file clock.txt in the state folder, or the variable
    ''' WEBCENTER_CLOCK, holds a Japan time "yyyy/MM/dd HH:mm:ss" that the clock starts from when the
    ''' file was written (or the centre started); it then runs on.
    ''' </summary>
    Public Function JapanNow() As DateTime
        Dim sClock As String = Path.Combine(StateDir, "clock.txt")
        Dim dtSet As DateTime
        If File.Exists(sClock) AndAlso DateTime.TryParse(File.ReadAllText(sClock).Trim, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dtSet) Then
            Return dtSet.Add(DateTime.UtcNow - File.GetLastWriteTimeUtc(sClock))
        End If
        Dim sEnv As String = Environment.GetEnvironmentVariable("WEBCENTER_CLOCK")
        If sEnv IsNot Nothing AndAlso DateTime.TryParse(sEnv, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dtSet) Then
            Return dtSet.Add(DateTime.UtcNow - m_dtStart)
        End If
        Return DateTime.UtcNow.AddHours(9)
    End Function

    Public Function FindMember(sId As String) As Member
        Dim iId As Integer
        If sId Is Nothing OrElse Not Integer.TryParse(sId.Trim, iId) OrElse iId <= 0 Then Return Nothing
        Return State.members.Find(Function(m) m.ralbeto_id = iId)
    End Function

    Public Function GetDef(iTb As Integer) As TableDef
        Dim oDef As TableDef = Nothing
        If Defs.TryGetValue(iTb, oDef) Then Return oDef
        Return New TableDef With {.Table = iTb}
    End Function

    Private Function TablePath(iId As Integer, iTb As Integer) As String
        Dim sDir As String = Path.Combine(StateDir, "m" & iId.ToString)
        Directory.CreateDirectory(sDir)
        Return Path.Combine(sDir, "t" & iTb.ToString & ".csv")
    End Function

    Public Function LoadTable(iId As Integer, iTb As Integer) As List(Of String())
        Dim oRows As New List(Of String())
        Dim sFile As String = TablePath(iId, iTb)
        If File.Exists(sFile) Then
            For Each sLine As String In File.ReadAllLines(sFile, Encoding.UTF8)
                If sLine <> "" Then oRows.Add(sLine.Split(","c))
            Next
        End If
        Return oRows
    End Function

    Public Sub SaveTable(iId As Integer, iTb As Integer, oRows As List(Of String()))
        File.WriteAllLines(TablePath(iId, iTb), oRows.Select(Function(r) String.Join(",", r)), Encoding.UTF8)
    End Sub

    Public Sub DeleteMemberTables(iId As Integer)
        Dim sDir As String = Path.Combine(StateDir, "m" & iId.ToString)
        If Directory.Exists(sDir) Then Directory.Delete(sDir, True)
    End Sub

    Public Function SameKey(a As String(), b As String(), iKeys As Integer) As Boolean
        For i As Integer = 0 To iKeys - 1
            If i >= a.Length OrElse i >= b.Length Then Return False
            If NormKey(a(i)) <> NormKey(b(i)) Then Return False
        Next
        Return True
    End Function

    Private Function NormKey(s As String) As String
        Dim d As Decimal
        If Decimal.TryParse(s, d) Then Return d.ToString("0.####")
        Return s.Trim
    End Function

    ''' <summary>A stored row as name → value, by the table's column names.</summary>
    Public Function RowMap(iTb As Integer, oRow As String()) As Dictionary(Of String, String)
        Dim oMap As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Dim oDef As TableDef = GetDef(iTb)
        For i As Integer = 0 To Math.Min(oDef.Columns.Length, oRow.Length) - 1
            oMap(oDef.Columns(i)) = oRow(i)
        Next
        Return oMap
    End Function

    ''' <summary>The rows of a table whose first key columns equal the given values.</summary>
    Public Function FindRows(iId As Integer, iTb As Integer, ParamArray sKey As String()) As List(Of Dictionary(Of String, String))
        Dim oOut As New List(Of Dictionary(Of String, String))
        For Each oRow As String() In LoadTable(iId, iTb)
            If SameKey(oRow, sKey, sKey.Length) Then oOut.Add(RowMap(iTb, oRow))
        Next
        Return oOut
    End Function

    Public Function V(oMap As Dictionary(Of String, String), sName As String) As String
        Dim s As String = Nothing
        If oMap IsNot Nothing AndAlso oMap.TryGetValue(sName, s) Then Return If(s, "")
        Return ""
    End Function

    ''' <summary>"2025/05/10 00:00:00" → "20250510" (empty when no date).</summary>
    Public Function Ymd(s As String) As String
        Dim dt As DateTime
        If s IsNot Nothing AndAlso DateTime.TryParse(s, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dt) Then Return dt.ToString("yyyyMMdd")
        Return ""
    End Function

    ''' <summary>Writes a reply file where the FTP user can read and delete it.</summary>
    Public Sub WriteFtpFile(sPath As String, bData As Byte())
        File.WriteAllBytes(sPath, bData)
        If OperatingSystem.IsWindows() Then Return
        Try
            File.SetUnixFileMode(sPath, UnixFileMode.UserRead Or UnixFileMode.UserWrite Or UnixFileMode.GroupRead Or UnixFileMode.GroupWrite Or UnixFileMode.OtherRead Or UnixFileMode.OtherWrite)
        Catch ex As Exception
        End Try
    End Sub

    Public Function UploadDir() As String
        Return Path.Combine(FtpRoot, "upload")
    End Function

    Public Function DownloadDir() As String
        Return Path.Combine(FtpRoot, "download")
    End Function

    ''' <summary>A file name from a request, without any folder part.</summary>
    Public Function SafeName(s As String) As String
        If s Is Nothing Then Return ""
        s = s.Replace("\", "/")
        s = s.Substring(s.LastIndexOf("/"c) + 1).Trim
        If s = "." OrElse s = ".." Then Return ""
        Return s
    End Function
End Module
