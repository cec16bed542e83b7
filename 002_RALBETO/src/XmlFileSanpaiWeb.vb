' Keeps a set of search conditions as an XML settings file and lets screen code read and change
' them. xmlSanpaiWeb is the serialized record: start/end bound pairs for dates, numbers and
' strings, plus single selection codes and flags, each mapped to a Japanese element name.
' XmlFileSanpaiWeb owns one such record in m_oXml, exposes every field through a property, and
' loads or saves the whole record to the file named by m_sFile. Set FileName before calling
' ReadXmlFile or WriteXmlFile. A successful read replaces the record, so values set through
' properties beforehand are discarded.
Imports System.Xml.Serialization
Imports System.IO

''' <summary>
''' The root name and element names are the file format. If the root is renamed, existing files no
''' longer deserialize, and ReadXmlFile keeps its defaults. If one element is renamed, its old
''' element is ignored and that field reads back as its type's default.
''' </summary>
<XmlRoot("最終処分終了報告検索設定")> _
Public Class xmlSanpaiWeb
    '交付日
    <XmlElement("交付日開始")> _
    Public MdateSta As Date

    '交付日
    <XmlElement("交付日終了")> _
    Public MdateEnd As Date

    '管理票番号
    <XmlElement("交付番号開始")> _
    Public MnoSta As Decimal

    ''' <summary>
    ''' Manifest numbers are Decimal, not Integer, so bounds larger than the Integer range still
    ''' round-trip through the file.
    ''' </summary>
    <XmlElement("交付番号終了")> _
    Public MnoEnd As Decimal

    '整理番号
    <XmlElement("整理番号開始")> _
    Public OrdnoSta As String

    ''' <summary>
    ''' OrdnoSta and OrdnoEnd are the only reference-typed fields here. The wrapper constructor sets
    ''' them to an empty string. A read builds a fresh xmlSanpaiWeb, though, so a file lacking these
    ''' elements leaves them Nothing.
    ''' </summary>
    <XmlElement("整理番号終了")> _
    Public OrdnoEnd As String

    '運搬日
    <XmlElement("運搬日開始")> _
    Public TdateSta As Date

    <XmlElement("運搬日終了")> _
    Public TdateEnd As Date

    '処分日
    <XmlElement("処分日開始")> _
    Public SdateSta As Date

    <XmlElement("処分日終了")> _
    Public SdateEnd As Date

    '最終日
    <XmlElement("最終日開始")> _
    Public SSdateSta As Date

    <XmlElement("最終日終了")> _
    Public SSdateEnd As Date

    '最終更新日時
    <XmlElement("更新日開始")> _
    Public UdateSta As Date

    <XmlElement("更新日終了")> _
    Public UdateEnd As Date

    '登録番号
    <XmlElement("登録番号開始")> _
    Public KeyNumSta As Integer

    <XmlElement("登録番号終了")> _
    Public KeyNumEnd As Integer

    '処理区分
    <XmlElement("処理区分")> _
    Public CoCode As Integer

    '処分方法
    <XmlElement("処分方法")> _
    Public ShCode As Integer

    '排出者
    <XmlElement("排出者")> _
    Public Hcode As Integer

    '排出場所
    <XmlElement("排出場")> _
    Public Jcode As Integer

    '運搬業者
    <XmlElement("運搬者")> _
    Public Tcode As Integer

    '処分業者
    <XmlElement("処分者")> _
    Public Scode As Integer

    '最終業者
    <XmlElement("最終者")> _
    Public SScode As Integer

    '廃棄物種類
    <XmlElement("廃棄物種類")> _
    Public KindCode As Integer

    '廃棄物名称
    <XmlElement("廃棄物名称")> _
    Public NameCode As Integer

    '数量値
    <XmlElement("数量値")> _
    Public QuantValue As Decimal

    '数量条件
    <XmlElement("数量条件")> _
    Public QuantComp As Integer

    '数量単位
    <XmlElement("数量単位")> _
    Public UnCode As Integer

    '送信済み
    <XmlElement("送信済み")> _
    Public Trance As Boolean

    'ひも付け
    <XmlElement("ひも付け")> _
    Public HimoChk As Integer

    '更新日時
    <XmlElement("最終更新日")> _
    Public u_date As Date

    '更新者
    <XmlElement("最終更新者")> _
    Public u_tanto As Integer


    '----- Default Constructor ----
    'SQLのデフォルト値を残してここで書く必要はない
    Public Sub New()

    End Sub

End Class

Public Class XmlFileSanpaiWeb
    ''' <summary>
    ''' This is the single record that every property reads and writes. ReadXmlFile swaps in a new
    ''' instance rather than copying into this one.
    ''' </summary>
    Private m_oXml As New xmlSanpaiWeb
    ''' <summary>
    ''' This is the default absolute path used until FileName is assigned. WriteXmlFile does not
    ''' create the Setting directory.
    ''' </summary>
    Private m_sFile As String = "C:\Soft\RALBETO\Dat\Setting\SanpaiWebSetting.xml"

    ''' <summary>
    ''' The path is write-only. Callers cannot query which file is in use; they only redirect later
    ''' reads and writes.
    ''' </summary>
    Public WriteOnly Property FileName() As String
        Set(ByVal Value As String)
            m_sFile = Value
        End Set
    End Property

    ''' <summary>
    ''' Each property below is a direct pass-through to the matching m_oXml field, with no
    ''' validation. A start later than its end is stored as given.
    ''' </summary>
    Public Property MdateSta() As Date
        Get
            Return m_oXml.MdateSta
        End Get
        Set(ByVal Value As Date)
            m_oXml.MdateSta = Value
        End Set
    End Property

    Public Property MdateEnd() As Date
        Get
            Return m_oXml.MdateEnd
        End Get
        Set(ByVal Value As Date)
            m_oXml.MdateEnd = Value
        End Set
    End Property

    Public Property MnoSta() As Decimal
        Get
            Return m_oXml.MnoSta
        End Get
        Set(ByVal Value As Decimal)
            m_oXml.MnoSta = Value
        End Set
    End Property

    Public Property MnoEnd() As Decimal
        Get
            Return m_oXml.MnoEnd
        End Get
        Set(ByVal Value As Decimal)
            m_oXml.MnoEnd = Value
        End Set
    End Property

    Public Property OrdnoSta() As String
        Get
            Return m_oXml.OrdnoSta
        End Get
        Set(ByVal Value As String)
            m_oXml.OrdnoSta = Value
        End Set
    End Property

    Public Property OrdnoEnd() As String
        Get
            Return m_oXml.OrdnoEnd
        End Get
        Set(ByVal Value As String)
            m_oXml.OrdnoEnd = Value
        End Set
    End Property


    Public Property TdateSta() As Date
        Get
            Return m_oXml.TdateSta
        End Get
        Set(ByVal Value As Date)
            m_oXml.TdateSta = Value
        End Set
    End Property


    Public Property TdateEnd() As Date
        Get
            Return m_oXml.TdateEnd
        End Get
        Set(ByVal Value As Date)
            m_oXml.TdateEnd = Value
        End Set
    End Property

    Public Property SdateSta() As Date
        Get
            Return m_oXml.SdateSta
        End Get
        Set(ByVal Value As Date)
            m_oXml.SdateSta = Value
        End Set
    End Property

    Public Property SdateEnd() As Date
        Get
            Return m_oXml.SdateEnd
        End Get
        Set(ByVal Value As Date)
            m_oXml.SdateEnd = Value
        End Set
    End Property

    Public Property SSdateSta() As Date
        Get
            Return m_oXml.SSdateSta
        End Get
        Set(ByVal Value As Date)
            m_oXml.SSdateSta = Value
        End Set
    End Property


    Public Property SSdateEnd() As Date
        Get
            Return m_oXml.SSdateEnd
        End Get
        Set(ByVal Value As Date)
            m_oXml.SSdateEnd = Value
        End Set
    End Property

    Public Property UdateSta() As Date
        Get
            Return m_oXml.UdateSta
        End Get
        Set(ByVal Value As Date)
            m_oXml.UdateSta = Value
        End Set
    End Property

    Public Property UdateEnd() As Date
        Get
            Return m_oXml.UdateEnd
        End Get
        Set(ByVal Value As Date)
            m_oXml.UdateEnd = Value
        End Set
    End Property


    Public Property KeyNumSta() As Integer
        Get
            Return m_oXml.KeyNumSta
        End Get
        Set(ByVal Value As Integer)
            m_oXml.KeyNumSta = Value
        End Set
    End Property

    Public Property KeyNumEnd() As Integer
        Get
            Return m_oXml.KeyNumEnd
        End Get
        Set(ByVal Value As Integer)
            m_oXml.KeyNumEnd = Value
        End Set
    End Property

    Public Property CoCode() As Integer
        Get
            Return m_oXml.CoCode
        End Get
        Set(ByVal Value As Integer)
            m_oXml.CoCode = Value
        End Set
    End Property

    Public Property ShCode() As Integer
        Get
            Return m_oXml.ShCode
        End Get
        Set(ByVal Value As Integer)
            m_oXml.ShCode = Value
        End Set
    End Property

    '----- 排出者コード ----
    Public Property Hcode() As Integer
        Get
            Return m_oXml.Hcode
        End Get
        Set(ByVal Value As Integer)
            m_oXml.Hcode = Value
        End Set
    End Property

    '----- 排出事業場コード ----
    Public Property Jcode() As Integer
        Get
            Return m_oXml.Jcode
        End Get
        Set(ByVal Value As Integer)
            m_oXml.Jcode = Value
        End Set
    End Property

    '----- 運搬者コード ----
    Public Property Tcode() As Integer
        Get
            Return m_oXml.Tcode
        End Get
        Set(ByVal Value As Integer)
            m_oXml.Tcode = Value
        End Set
    End Property

    '----- 処分者コード ----
    Public Property Scode() As Integer
        Get
            Return m_oXml.Scode
        End Get
        Set(ByVal Value As Integer)
            m_oXml.Scode = Value
        End Set
    End Property

    '----- 最終処分者コード ----
    Public Property SScode() As Integer
        Get
            Return m_oXml.SScode
        End Get
        Set(ByVal Value As Integer)
            m_oXml.SScode = Value
        End Set
    End Property

    '----- 廃棄物種類コード ----
    Public Property KindCode() As Integer
        Get
            Return m_oXml.KindCode
        End Get
        Set(ByVal Value As Integer)
            m_oXml.KindCode = Value
        End Set
    End Property

    '----- 廃棄物名称コード ----
    Public Property NameCode() As Integer
        Get
            Return m_oXml.NameCode
        End Get
        Set(ByVal Value As Integer)
            m_oXml.NameCode = Value
        End Set
    End Property

    Public Property QuantValue() As Decimal
        Get
            Return m_oXml.QuantValue
        End Get
        Set(ByVal Value As Decimal)
            m_oXml.QuantValue = Value
        End Set
    End Property

    Public Property QuantComp() As Integer
        Get
            Return m_oXml.QuantComp
        End Get
        Set(ByVal Value As Integer)
            m_oXml.QuantComp = Value
        End Set
    End Property

    Public Property UnCode() As Integer
        Get
            Return m_oXml.UnCode
        End Get
        Set(ByVal Value As Integer)
            m_oXml.UnCode = Value
        End Set
    End Property

    ''' <summary>
    ''' Trance is the only Boolean condition. Its default of False is set explicitly in the
    ''' constructor, and deserialization also yields False when the element is absent.
    ''' </summary>
    Public Property Trance() As Boolean
        Get
            Return m_oXml.Trance
        End Get
        Set(ByVal Value As Boolean)
            m_oXml.Trance = Value
        End Set
    End Property

    Public Property HimoChk() As Integer
        Get
            Return m_oXml.HimoChk
        End Get
        Set(ByVal Value As Integer)
            m_oXml.HimoChk = Value
        End Set
    End Property

    ''' <summary>
    ''' u_date and u_tanto can be set but not read back through this class. They exist only so the
    ''' values are saved in the file.
    ''' </summary>
    Public WriteOnly Property u_date() As Date
        Set(ByVal Value As Date)
            m_oXml.u_date = Value
        End Set
    End Property

    Public WriteOnly Property u_tanto() As Integer
        Set(ByVal Value As Integer)
            m_oXml.u_tanto = Value
        End Set
    End Property

    '----- Default Constructor ----
    Public Sub New()
        '----
        m_oXml.MdateSta = Nothing
        ' Assigning Nothing to a value type stores that type's default. Each Date becomes
        ' 0001-01-01 00:00:00 and each Integer or Decimal becomes 0, so an unset range is written,
        ' for example, as 0001-01-01T00:00:00.
        m_oXml.MdateEnd = Nothing
        m_oXml.MnoSta = Nothing
        m_oXml.MnoEnd = Nothing
        ' Strings get "" instead of Nothing. With "", XmlSerializer writes an empty element; with
        ' Nothing, the element is omitted entirely.
        m_oXml.OrdnoSta = ""
        m_oXml.OrdnoEnd = ""
        m_oXml.TdateSta = Nothing
        m_oXml.TdateEnd = Nothing
        m_oXml.SdateSta = Nothing
        m_oXml.SdateEnd = Nothing
        m_oXml.SSdateSta = Nothing
        m_oXml.SSdateEnd = Nothing
        m_oXml.UdateSta = Nothing
        m_oXml.UdateEnd = Nothing
        m_oXml.KeyNumSta = Nothing
        m_oXml.KeyNumEnd = Nothing
        m_oXml.CoCode = Nothing
        m_oXml.ShCode = Nothing
        m_oXml.Hcode = Nothing
        m_oXml.Jcode = Nothing
        m_oXml.Tcode = Nothing
        m_oXml.Scode = Nothing
        m_oXml.SScode = Nothing
        m_oXml.KindCode = Nothing
        m_oXml.NameCode = Nothing
        m_oXml.QuantValue = Nothing
        m_oXml.QuantComp = Nothing
        m_oXml.UnCode = Nothing
        ' Trance is set to False rather than Nothing, though both give the same value for a
        ' Boolean.
        m_oXml.Trance = False
        m_oXml.HimoChk = Nothing
        ' u_date starts as the construction time. A file written without setting u_date records
        ' when this object was created, not when it was saved.
        m_oXml.u_date = Now
        m_oXml.u_tanto = Nothing

    End Sub

    '----- Read Xml File -----
    Public Sub ReadXmlFile()
        ' A missing file is not an error. The current values, usually the constructor defaults,
        ' stay in place.
        If File.Exists(m_sFile) = True Then
            Try
                ' The serializer is built from the xmlSanpaiWeb type, so only its public fields
                ' and their XML attributes determine what is read.
                Dim oSerializer As New XmlSerializer(GetType(xmlSanpaiWeb))
                ' The file is opened read-only, and other processes may still read it during the
                ' load.
                Using oFs As New FileStream(m_sFile, FileMode.Open, FileAccess.Read, FileShare.Read)
                    ' m_oXml is assigned only after Deserialize returns. On malformed XML or a
                    ' root mismatch, the exception is swallowed and the previous record is kept
                    ' unchanged.
                    m_oXml = CType(oSerializer.Deserialize(oFs), xmlSanpaiWeb)
                End Using
            Catch ex As Exception
            End Try
        End If
    End Sub

    '----- Write Xml File -----
    Public Sub WriteXmlFile()
        ' The same xmlSanpaiWeb type is used here as in ReadXmlFile, so a written file reads back
        ' into the same fields.
        Try
            Dim oSerializer As New XmlSerializer(GetType(xmlSanpaiWeb))
            ' The XML is built in memory first, so a Serialize error leaves the existing file as it
            ' was. Errors, such as a missing Setting directory or a locked file, do not reach the
            ' caller, and then nothing is written.
            Using oMs As New MemoryStream()
                oSerializer.Serialize(oMs, m_oXml)
                ' FileMode.Create creates the file or truncates an existing one to zero length
                ' before the buffered XML is copied in.
                Using oFs As New FileStream(m_sFile, FileMode.Create, FileAccess.Write, FileShare.Write)
                    ' WriteTo copies the whole buffer regardless of the stream position left by
                    ' Serialize, so the position needs no rewind.
                    oMs.WriteTo(oFs)
                End Using
            End Using
        Catch ex As Exception
        End Try
    End Sub


End Class
