' Defines strongly typed tables nested in the dsAspData DataSet: m03DataTable builds a 42-column
' schema keyed on t_code, and m05DataTable's constructors and two column accessors are shown.
' InitClass creates the m03 columns in a fixed order, and that order is what the positional
' Addm03Row overload depends on. The cached column fields must be refreshed by InitVars whenever
' columns exist without InitClass having run, as after Clone or deserialization. Row events from
' the base DataTable are relayed as typed events, and GetTypedTableSchema supplies the XML schema
' while adding the DataSet schema to a schema set at most once.
Option Strict Off
Option Explicit On

Partial Public Class dsAspData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class m03DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Reference to the t_code column, the table's only key column; InitClass creates it and
        ''' InitVars finds it again by name after cloning.
        ''' </summary>
        Private columnt_code As Global.System.Data.DataColumn
        
        Private columnkana As Global.System.Data.DataColumn
        
        Private columnname As Global.System.Data.DataColumn
        
        Private columny_no As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' adr1 and adr2 share a maximum length of 58 characters, set at the end of InitClass.
        ''' </summary>
        Private columnadr1 As Global.System.Data.DataColumn
        
        Private columnadr2 As Global.System.Data.DataColumn
        
        Private columntel As Global.System.Data.DataColumn
        
        Private columnfax As Global.System.Data.DataColumn
        
        Private columnm04_no As Global.System.Data.DataColumn
        
        Private columnsyaryou As Global.System.Data.DataColumn
        
        Private columnusename_code1 As Global.System.Data.DataColumn
        
        Private columnusename_code2 As Global.System.Data.DataColumn
        
        Private columnusename_code3 As Global.System.Data.DataColumn
        
        Private columndaihyousha As Global.System.Data.DataColumn
        
        Private columnarea_code As Global.System.Data.DataColumn
        
        Private columnjisha_kbn As Global.System.Data.DataColumn
        
        Private columnemani_code As Global.System.Data.DataColumn
        
        Private columndcnv_code As Global.System.Data.DataColumn
        
        Private columnhyouji_kbn As Global.System.Data.DataColumn
        
        Private columnDM_prn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The four money columns hold Decimal values and have no length or range limits.
        ''' </summary>
        Private columnmoney As Global.System.Data.DataColumn
        
        Private columnmoney1 As Global.System.Data.DataColumn
        
        Private columnmoney2 As Global.System.Data.DataColumn
        
        Private columnmoney3 As Global.System.Data.DataColumn
        
        Private columnspare1 As Global.System.Data.DataColumn
        
        Private columnspare2 As Global.System.Data.DataColumn
        
        Private columnspare3 As Global.System.Data.DataColumn
        
        Private columnsync_type As Global.System.Data.DataColumn
        
        Private columnsync_code As Global.System.Data.DataColumn
        
        Private columnsync_number As Global.System.Data.DataColumn
        
        Private columnshiro_number As Global.System.Data.DataColumn
        
        Private columnlearn_cnt As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' u_date is the only Date-typed column in this table.
        ''' </summary>
        Private columnu_date As Global.System.Data.DataColumn
        
        Private columnu_tanto As Global.System.Data.DataColumn
        
        Private columnRALBETO_ID As Global.System.Data.DataColumn
        
        Private columnEDI_NO As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' EDI_NO, EDI_PASS and EDI_OPENPASS each accept at most 10 characters.
        ''' </summary>
        Private columnEDI_PASS As Global.System.Data.DataColumn
        
        Private columnEDI_OPENPASS As Global.System.Data.DataColumn
        
        Private columnEDI_FLG As Global.System.Data.DataColumn
        
        Private columnEDI_MAIL As Global.System.Data.DataColumn
        
        Private columnWEB_KBN As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Last column, so its position in the row's item array is 41 (zero-based); Addm03Row's
        ''' final argument fills it.
        ''' </summary>
        Private columnjisha_hannyu As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Raised from OnRowChanging with the row cast to m03Row, only when at least one handler is
        ''' attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event m03RowChanging As m03RowChangeEventHandler
        
        ''' <summary>
        ''' Raised after base RowChanged processing, from OnRowChanged.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event m03RowChanged As m03RowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting while the row's current values can still be read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event m03RowDeleting As m03RowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted; by then the deleted row's current values can no longer be
        ''' read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event m03RowDeleted As m03RowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that the caller already built, normally one from Newm03Row.
        ''' DataRowCollection.Add rejects a row that belongs to another table and throws
        ''' ConstraintException if its t_code duplicates an existing row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addm03Row(ByVal row As m03Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row from 42 values in one call. The array is assigned positionally, so
        ''' argument order must match the column order in InitClass: t_code goes to position 0, kana
        ''' to 1, and jisha_hannyu to 41. All parameters are value types or strings, so this
        ''' overload cannot store DBNull in the value-typed columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addm03Row(ByVal t_code As Integer, ByVal kana As String, ByVal name As String, ByVal y_no As String, ByVal adr1 As String, ByVal adr2 As String, ByVal tel As String, ByVal fax As String, ByVal m04_no As Integer, ByVal syaryou As String, ByVal usename_code1 As Integer, ByVal usename_code2 As Integer, ByVal usename_code3 As Integer, ByVal daihyousha As String, ByVal area_code As Integer, ByVal jisha_kbn As Integer, ByVal emani_code As Decimal, ByVal dcnv_code As Decimal, ByVal hyouji_kbn As Boolean, ByVal DM_prn As Short, ByVal money As Decimal, ByVal money1 As Decimal, ByVal money2 As Decimal, ByVal money3 As Decimal, ByVal spare1 As String, ByVal spare2 As String, ByVal spare3 As String, ByVal sync_type As Boolean, ByVal sync_code As Integer, ByVal sync_number As Integer, ByVal shiro_number As Integer, ByVal learn_cnt As Integer, ByVal u_date As Date, ByVal u_tanto As Integer, ByVal RALBETO_ID As Integer, ByVal EDI_NO As String, ByVal EDI_PASS As String, ByVal EDI_OPENPASS As String, ByVal EDI_FLG As Boolean, ByVal EDI_MAIL As String, ByVal WEB_KBN As Short, ByVal jisha_hannyu As Integer) As m03Row
            ' NewRow goes through NewRowFromBuilder, which always returns an m03Row, so this cast
            ' holds.
            Dim rowm03Row As m03Row = CType(Me.NewRow,m03Row)
            Dim columnValuesArray() As Object = New Object() {t_code, kana, name, y_no, adr1, adr2, tel, fax, m04_no, syaryou, usename_code1, usename_code2, usename_code3, daihyousha, area_code, jisha_kbn, emani_code, dcnv_code, hyouji_kbn, DM_prn, money, money1, money2, money3, spare1, spare2, spare3, sync_type, sync_code, sync_number, shiro_number, learn_cnt, u_date, u_tanto, RALBETO_ID, EDI_NO, EDI_PASS, EDI_OPENPASS, EDI_FLG, EDI_MAIL, WEB_KBN, jisha_hannyu}
            ' Each element is converted to its column's type, and every string is checked against
            ' MaxLength. A value that cannot be converted or is too long throws ArgumentException
            ' before the row is added.
            rowm03Row.ItemArray = columnValuesArray
            ' Adding raises the changing and changed events and enforces the t_code constraint. On
            ' a duplicate, ConstraintException is thrown and the row stays detached.
            Me.Rows.Add(rowm03Row)
            Return rowm03Row
        End Function
        
        ''' <summary>
        ''' Looks up a row by primary key, which exists because InitClass marks t_code's unique
        ''' constraint as the primary key. For example, FindByt_code(5) returns the row whose t_code
        ''' is 5, or Nothing if no row has that value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByt_code(ByVal t_code As Integer) As m03Row
            Return CType(Me.Rows.Find(New Object() {t_code}),m03Row)
        End Function
        
        ''' <summary>
        ''' Allows For Each over the table itself. Items come back in collection order, typed as
        ''' Object, so callers cast them to m03Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into an instance obtained from CreateInstance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As m03DataTable = CType(MyBase.Clone,m03DataTable)
            ' The clone's column fields must be pointed at its own copied columns, or its typed
            ' accessors would not refer to its columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base class's Clone and Copy produce an m03DataTable rather than a plain
            ' DataTable.
            Return New m03DataTable()
        End Function
        
        ''' <summary>
        ''' Re-binds every column field by name to the columns currently in the collection. This is
        ''' needed whenever columns exist but the fields were never assigned, as after Clone. A name
        ''' missing from the collection leaves that field Nothing, so these names must stay
        ''' identical to those in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnt_code = MyBase.Columns("t_code")
            Me.columnkana = MyBase.Columns("kana")
            Me.columnname = MyBase.Columns("name")
            Me.columny_no = MyBase.Columns("y_no")
            Me.columnadr1 = MyBase.Columns("adr1")
            Me.columnadr2 = MyBase.Columns("adr2")
            Me.columntel = MyBase.Columns("tel")
            Me.columnfax = MyBase.Columns("fax")
            Me.columnm04_no = MyBase.Columns("m04_no")
            Me.columnsyaryou = MyBase.Columns("syaryou")
            Me.columnusename_code1 = MyBase.Columns("usename_code1")
            Me.columnusename_code2 = MyBase.Columns("usename_code2")
            Me.columnusename_code3 = MyBase.Columns("usename_code3")
            Me.columndaihyousha = MyBase.Columns("daihyousha")
            Me.columnarea_code = MyBase.Columns("area_code")
            Me.columnjisha_kbn = MyBase.Columns("jisha_kbn")
            Me.columnemani_code = MyBase.Columns("emani_code")
            Me.columndcnv_code = MyBase.Columns("dcnv_code")
            Me.columnhyouji_kbn = MyBase.Columns("hyouji_kbn")
            Me.columnDM_prn = MyBase.Columns("DM_prn")
            Me.columnmoney = MyBase.Columns("money")
            Me.columnmoney1 = MyBase.Columns("money1")
            Me.columnmoney2 = MyBase.Columns("money2")
            Me.columnmoney3 = MyBase.Columns("money3")
            Me.columnspare1 = MyBase.Columns("spare1")
            Me.columnspare2 = MyBase.Columns("spare2")
            Me.columnspare3 = MyBase.Columns("spare3")
            Me.columnsync_type = MyBase.Columns("sync_type")
            Me.columnsync_code = MyBase.Columns("sync_code")
            Me.columnsync_number = MyBase.Columns("sync_number")
            Me.columnshiro_number = MyBase.Columns("shiro_number")
            Me.columnlearn_cnt = MyBase.Columns("learn_cnt")
            Me.columnu_date = MyBase.Columns("u_date")
            Me.columnu_tanto = MyBase.Columns("u_tanto")
            Me.columnRALBETO_ID = MyBase.Columns("RALBETO_ID")
            Me.columnEDI_NO = MyBase.Columns("EDI_NO")
            Me.columnEDI_PASS = MyBase.Columns("EDI_PASS")
            Me.columnEDI_OPENPASS = MyBase.Columns("EDI_OPENPASS")
            Me.columnEDI_FLG = MyBase.Columns("EDI_FLG")
            Me.columnEDI_MAIL = MyBase.Columns("EDI_MAIL")
            Me.columnWEB_KBN = MyBase.Columns("WEB_KBN")
            Me.columnjisha_hannyu = MyBase.Columns("jisha_hannyu")
        End Sub
        
        ''' <summary>
        ''' Creates the 42 columns in order, then adds the key constraint and the string length
        ''' limits. The order of the Columns.Add calls fixes each column's ordinal, which both
        ''' ItemArray in Addm03Row and positional access rely on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes the column serialize as an XML child element rather than
            ' an attribute.
            Me.columnt_code = New Global.System.Data.DataColumn("t_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt_code)
            Me.columnkana = New Global.System.Data.DataColumn("kana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkana)
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname)
            Me.columny_no = New Global.System.Data.DataColumn("y_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columny_no)
            Me.columnadr1 = New Global.System.Data.DataColumn("adr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadr1)
            Me.columnadr2 = New Global.System.Data.DataColumn("adr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadr2)
            Me.columntel = New Global.System.Data.DataColumn("tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntel)
            Me.columnfax = New Global.System.Data.DataColumn("fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfax)
            Me.columnm04_no = New Global.System.Data.DataColumn("m04_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm04_no)
            Me.columnsyaryou = New Global.System.Data.DataColumn("syaryou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsyaryou)
            Me.columnusename_code1 = New Global.System.Data.DataColumn("usename_code1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusename_code1)
            Me.columnusename_code2 = New Global.System.Data.DataColumn("usename_code2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusename_code2)
            Me.columnusename_code3 = New Global.System.Data.DataColumn("usename_code3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusename_code3)
            Me.columndaihyousha = New Global.System.Data.DataColumn("daihyousha", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndaihyousha)
            Me.columnarea_code = New Global.System.Data.DataColumn("area_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarea_code)
            Me.columnjisha_kbn = New Global.System.Data.DataColumn("jisha_kbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjisha_kbn)
            Me.columnemani_code = New Global.System.Data.DataColumn("emani_code", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemani_code)
            Me.columndcnv_code = New Global.System.Data.DataColumn("dcnv_code", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndcnv_code)
            Me.columnhyouji_kbn = New Global.System.Data.DataColumn("hyouji_kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhyouji_kbn)
            Me.columnDM_prn = New Global.System.Data.DataColumn("DM_prn", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDM_prn)
            Me.columnmoney = New Global.System.Data.DataColumn("money", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmoney)
            Me.columnmoney1 = New Global.System.Data.DataColumn("money1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmoney1)
            Me.columnmoney2 = New Global.System.Data.DataColumn("money2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmoney2)
            Me.columnmoney3 = New Global.System.Data.DataColumn("money3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmoney3)
            Me.columnspare1 = New Global.System.Data.DataColumn("spare1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspare1)
            Me.columnspare2 = New Global.System.Data.DataColumn("spare2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspare2)
            Me.columnspare3 = New Global.System.Data.DataColumn("spare3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspare3)
            Me.columnsync_type = New Global.System.Data.DataColumn("sync_type", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsync_type)
            Me.columnsync_code = New Global.System.Data.DataColumn("sync_code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsync_code)
            Me.columnsync_number = New Global.System.Data.DataColumn("sync_number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsync_number)
            Me.columnshiro_number = New Global.System.Data.DataColumn("shiro_number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshiro_number)
            Me.columnlearn_cnt = New Global.System.Data.DataColumn("learn_cnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlearn_cnt)
            Me.columnu_date = New Global.System.Data.DataColumn("u_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnu_date)
            Me.columnu_tanto = New Global.System.Data.DataColumn("u_tanto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnu_tanto)
            Me.columnRALBETO_ID = New Global.System.Data.DataColumn("RALBETO_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRALBETO_ID)
            Me.columnEDI_NO = New Global.System.Data.DataColumn("EDI_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDI_NO)
            Me.columnEDI_PASS = New Global.System.Data.DataColumn("EDI_PASS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDI_PASS)
            Me.columnEDI_OPENPASS = New Global.System.Data.DataColumn("EDI_OPENPASS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDI_OPENPASS)
            Me.columnEDI_FLG = New Global.System.Data.DataColumn("EDI_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDI_FLG)
            Me.columnEDI_MAIL = New Global.System.Data.DataColumn("EDI_MAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDI_MAIL)
            Me.columnWEB_KBN = New Global.System.Data.DataColumn("WEB_KBN", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_KBN)
            Me.columnjisha_hannyu = New Global.System.Data.DataColumn("jisha_hannyu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjisha_hannyu)
            ' Passing True as the last argument makes this unique constraint the table's
            ' PrimaryKey, which Rows.Find in FindByt_code requires.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnt_code}, true))
            ' t_code must be set before a row is added; a row whose t_code is still null is
            ' rejected.
            Me.columnt_code.AllowDBNull = false
            Me.columnt_code.Unique = true
            ' MaxLength applies only to the string columns and is enforced on assignment. For
            ' example, a 21-character kana value is refused because the limit is 20. Numeric, Date
            ' and Boolean columns get no limit.
            Me.columnkana.MaxLength = 20
            Me.columnname.MaxLength = 64
            Me.columny_no.MaxLength = 8
            Me.columnadr1.MaxLength = 58
            Me.columnadr2.MaxLength = 58
            Me.columntel.MaxLength = 14
            Me.columnfax.MaxLength = 14
            Me.columnsyaryou.MaxLength = 48
            Me.columndaihyousha.MaxLength = 40
            Me.columnspare1.MaxLength = 50
            Me.columnspare2.MaxLength = 50
            Me.columnspare3.MaxLength = 50
            Me.columnEDI_NO.MaxLength = 10
            Me.columnEDI_PASS.MaxLength = 10
            Me.columnEDI_OPENPASS.MaxLength = 10
            Me.columnEDI_MAIL.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema. The caller fills it, including the
        ''' required t_code, and then passes it to Addm03Row(row).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newm03Row() As m03Row
            Return CType(Me.NewRow,m03Row)
        End Function
        
        ''' <summary>
        ''' Every row this table creates is an m03Row, which the casts in Addm03Row, Newm03Row and
        ''' the event overrides rely on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New m03Row(builder)
        End Function
        
        ''' <summary>
        ''' Reports m03Row to the base class as the row type, so row arrays the table builds use the
        ''' typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(m03Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' m03RowChangedEvent is the implicit backing field of the event; checking it skips
            ' building event arguments when nobody is listening.
            If (Not (Me.m03RowChangedEvent) Is Nothing) Then
                ' e.Action is passed through unchanged, so handlers can tell apart Add, Change,
                ' Delete, Commit and Rollback.
                RaiseEvent m03RowChanged(Me, New m03RowChangeEvent(CType(e.Row,m03Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the change is applied, so a handler that throws here stops the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.m03RowChangingEvent) Is Nothing) Then
                RaiseEvent m03RowChanging(Me, New m03RowChangeEvent(CType(e.Row,m03Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.m03RowDeletedEvent) Is Nothing) Then
                RaiseEvent m03RowDeleted(Me, New m03RowChangeEvent(CType(e.Row,m03Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before deletion, while the row's values are still readable.
            MyBase.OnRowDeleting(e)
            If (Not (Me.m03RowDeletingEvent) Is Nothing) Then
                RaiseEvent m03RowDeleting(Me, New m03RowChangeEvent(CType(e.Row,m03Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely, unlike DataRow.Delete. The row
        ''' is then no longer among the table's pending changes, so no delete for it can be sent
        ''' back to a data source.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removem03Row(ByVal row As m03Row)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type for serializing this table: a sequence that allows any
        ''' XSD-namespace content followed by required diffgram content, plus fixed attributes
        ''' naming the DataSet namespace and the table type. As a side effect, it adds the whole
        ''' DataSet schema to xs, unless a byte-identical schema for the same target namespace is
        ''' already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet instance is created only to read its namespace and its schema.
            Dim ds As dsAspData = New dsAspData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram element is required once, and maxOccurs keeps its default.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace attribute carries the DataSet's namespace so readers can match
            ' the type to its DataSet.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "m03DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Duplicate checking is only needed when xs already holds schemas for this target
            ' namespace; otherwise the schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet's own schema is serialized once into s1 and reused for every
                    ' comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each candidate is written, so leftover bytes from
                        ' a longer earlier schema cannot affect the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Different lengths cannot be identical, so only equal-length candidates
                        ' are compared. For example, 1200 and 1180 bytes are skipped without being
                        ' read.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams in step and stops at the end of s1 or at the
                            ' first differing byte.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end means every byte matched, so the existing schema is
                            ' reused and xs is left unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed on every path, including the early return and any
                    ' exception while writing.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched byte for byte, so the
            ' DataSet schema is added to xs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class m05DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Sets the table name to m05, then runs InitClass between BeginInit and EndInit so that
        ''' setup is bracketed as a single initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "m05"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table without copying any columns or rows.
        ''' table.DataSet must not be Nothing, because each comparison reads from it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value; otherwise this table keeps its own default for that setting.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture-name text rather than by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied, whether or not they differ from the
            ' DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor: the base restores the schema and data from info, and
        ''' InitVars then rebinds the column fields, because the columns come from the stream rather
        ''' than being created here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the stored column reference without a name lookup, so it gives whatever column
        ''' the field was last assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_code
            End Get
        End Property
        
        ''' <summary>
        ''' Like s_codeColumn, returns the stored field and performs no lookup in Columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkana
            End Get
        End Property
        
    End Class
    
End Class
