Partial Public Class dsSanpaiWEB
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtR19DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtR19RowChanged As dtR19RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtR19RowDeleting As dtR19RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtR19RowDeleted As dtR19RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AdddtR19Row(ByVal row As dtR19Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AdddtR19Row( _
                    ByVal LayoutNo As String,  _
                    ByVal KinouNo As Integer,  _
                    ByVal Mno As Decimal,  _
                    ByVal Kukan As Integer,  _
                    ByVal Tedino As String,  _
                    ByVal Tname As String,  _
                    ByVal Tyno As String,  _
                    ByVal Tadr1 As String,  _
                    ByVal Tadr2 As String,  _
                    ByVal Tadr3 As String,  _
                    ByVal Tadr4 As String,  _
                    ByVal Ttel As String,  _
                    ByVal Tfax As String,  _
                    ByVal Tlno As Integer,  _
                    ByVal T2edino As String,  _
                    ByVal T2name As String,  _
                    ByVal T2yno As String,  _
                    ByVal T2adr1 As String,  _
                    ByVal T2adr2 As String,  _
                    ByVal T2adr3 As String,  _
                    ByVal T2adr4 As String,  _
                    ByVal T2tel As String,  _
                    ByVal T2fax As String,  _
                    ByVal T2lno As Integer,  _
                    ByVal UhCode As Integer,  _
                    ByVal Utanto As String,  _
                    ByVal Usyaryou As String,  _
                    ByVal Uedino As String,  _
                    ByVal Uname As String,  _
                    ByVal Ujno As Integer,  _
                    ByVal Ujkbn As Integer,  _
                    ByVal Ujname As String,  _
                    ByVal Ujyno As String,  _
                    ByVal Ujadr1 As String,  _
                    ByVal Ujadr2 As String,  _
                    ByVal Ujadr3 As String,  _
                    ByVal Ujadr4 As String,  _
                    ByVal Ujtel As String,  _
                    ByVal Tagre As Integer,  _
                    ByVal Tdate As String,  _
                    ByVal Ttanto As String,  _
                    ByVal Tsyaryou As String,  _
                    ByVal Tquant As Decimal,  _
                    ByVal Tuncode As Integer,  _
                    ByVal Tyquant As Decimal,  _
                    ByVal Tyuncode As Integer,  _
                    ByVal Thtanto As String,  _
                    ByVal Tbikou As String,  _
                    ByVal ErrCnt As Integer,  _
                    ByVal web_KeyNum As Integer,  _
                    ByVal web_tUnCode As Integer,  _
                    ByVal web_yUnCode As Integer,  _
                    ByVal web_Mno As Decimal,  _
                    ByVal db_Tcode As Integer,  _
                    ByVal db_Tname As String,  _
                    ByVal db_TJcode As Integer,  _
                    ByVal db_TJname As String,  _
                    ByVal db_tUnCode As Integer,  _
                    ByVal db_tUnName As String,  _
                    ByVal db_yUnCode As Integer,  _
                    ByVal db_yUnName As String,  _
                    ByVal ErrFlg As Boolean) As dtR19Row
            Dim rowdtR19Row As dtR19Row = CType(Me.NewRow,dtR19Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, LayoutNo, KinouNo, Mno, Kukan, Tedino, Tname, Tyno, Tadr1, Tadr2, Tadr3, Tadr4, Ttel, Tfax, Tlno, T2edino, T2name, T2yno, T2adr1, T2adr2, T2adr3, T2adr4, T2tel, T2fax, T2lno, UhCode, Utanto, Usyaryou, Uedino, Uname, Ujno, Ujkbn, Ujname, Ujyno, Ujadr1, Ujadr2, Ujadr3, Ujadr4, Ujtel, Tagre, Tdate, Ttanto, Tsyaryou, Tquant, Tuncode, Tyquant, Tyuncode, Thtanto, Tbikou, ErrCnt, web_KeyNum, web_tUnCode, web_yUnCode, web_Mno, db_Tcode, db_Tname, db_TJcode, db_TJname, db_tUnCode, db_tUnName, db_yUnCode, db_yUnName, ErrFlg}
            rowdtR19Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtR19Row)
            Return rowdtR19Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByAutoNum(ByVal AutoNum As Integer) As dtR19Row
            Return CType(Me.Rows.Find(New Object() {AutoNum}),dtR19Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtR19DataTable = CType(MyBase.Clone,dtR19DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtR19DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAutoNum = MyBase.Columns("AutoNum")
            Me.columnLayoutNo = MyBase.Columns("LayoutNo")
            Me.columnKinouNo = MyBase.Columns("KinouNo")
            Me.columnMno = MyBase.Columns("Mno")
            Me.columnKukan = MyBase.Columns("Kukan")
            Me.columnTedino = MyBase.Columns("Tedino")
            Me.columnTname = MyBase.Columns("Tname")
            Me.columnTyno = MyBase.Columns("Tyno")
            Me.columnTadr1 = MyBase.Columns("Tadr1")
            Me.columnTadr2 = MyBase.Columns("Tadr2")
            Me.columnTadr3 = MyBase.Columns("Tadr3")
            Me.columnTadr4 = MyBase.Columns("Tadr4")
            Me.columnTtel = MyBase.Columns("Ttel")
            Me.columnTfax = MyBase.Columns("Tfax")
            Me.columnTlno = MyBase.Columns("Tlno")
            Me.columnT2edino = MyBase.Columns("T2edino")
            Me.columnT2name = MyBase.Columns("T2name")
            Me.columnT2yno = MyBase.Columns("T2yno")
            Me.columnT2adr1 = MyBase.Columns("T2adr1")
            Me.columnT2adr2 = MyBase.Columns("T2adr2")
            Me.columnT2adr3 = MyBase.Columns("T2adr3")
            Me.columnT2adr4 = MyBase.Columns("T2adr4")
            Me.columnT2tel = MyBase.Columns("T2tel")
            Me.columnT2fax = MyBase.Columns("T2fax")
            Me.columnT2lno = MyBase.Columns("T2lno")
            Me.columnUhCode = MyBase.Columns("UhCode")
            Me.columnUtanto = MyBase.Columns("Utanto")
            Me.columnUsyaryou = MyBase.Columns("Usyaryou")
            Me.columnUedino = MyBase.Columns("Uedino")
            Me.columnUname = MyBase.Columns("Uname")
            Me.columnUjno = MyBase.Columns("Ujno")
            Me.columnUjkbn = MyBase.Columns("Ujkbn")
            Me.columnUjname = MyBase.Columns("Ujname")
            Me.columnUjyno = MyBase.Columns("Ujyno")
            Me.columnUjadr1 = MyBase.Columns("Ujadr1")
            Me.columnUjadr2 = MyBase.Columns("Ujadr2")
            Me.columnUjadr3 = MyBase.Columns("Ujadr3")
            Me.columnUjadr4 = MyBase.Columns("Ujadr4")
            Me.columnUjtel = MyBase.Columns("Ujtel")
            Me.columnTagre = MyBase.Columns("Tagre")
            Me.columnTdate = MyBase.Columns("Tdate")
            Me.columnTtanto = MyBase.Columns("Ttanto")
            Me.columnTsyaryou = MyBase.Columns("Tsyaryou")
            Me.columnTquant = MyBase.Columns("Tquant")
            Me.columnTuncode = MyBase.Columns("Tuncode")
            Me.columnTyquant = MyBase.Columns("Tyquant")
            Me.columnTyuncode = MyBase.Columns("Tyuncode")
            Me.columnThtanto = MyBase.Columns("Thtanto")
            Me.columnTbikou = MyBase.Columns("Tbikou")
            Me.columnErrCnt = MyBase.Columns("ErrCnt")
            Me.columnweb_KeyNum = MyBase.Columns("web_KeyNum")
            Me.columnweb_tUnCode = MyBase.Columns("web_tUnCode")
            Me.columnweb_yUnCode = MyBase.Columns("web_yUnCode")
            Me.columnweb_Mno = MyBase.Columns("web_Mno")
            Me.columndb_Tcode = MyBase.Columns("db_Tcode")
            Me.columndb_Tname = MyBase.Columns("db_Tname")
            Me.columndb_TJcode = MyBase.Columns("db_TJcode")
            Me.columndb_TJname = MyBase.Columns("db_TJname")
            Me.columndb_tUnCode = MyBase.Columns("db_tUnCode")
            Me.columndb_tUnName = MyBase.Columns("db_tUnName")
            Me.columndb_yUnCode = MyBase.Columns("db_yUnCode")
            Me.columndb_yUnName = MyBase.Columns("db_yUnName")
            Me.columnErrFlg = MyBase.Columns("ErrFlg")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAutoNum = New Global.System.Data.DataColumn("AutoNum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoNum)
            Me.columnLayoutNo = New Global.System.Data.DataColumn("LayoutNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLayoutNo)
            Me.columnKinouNo = New Global.System.Data.DataColumn("KinouNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinouNo)
            Me.columnMno = New Global.System.Data.DataColumn("Mno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMno)
            Me.columnKukan = New Global.System.Data.DataColumn("Kukan", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKukan)
            Me.columnTedino = New Global.System.Data.DataColumn("Tedino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTedino)
            Me.columnTname = New Global.System.Data.DataColumn("Tname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTname)
            Me.columnTyno = New Global.System.Data.DataColumn("Tyno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTyno)
            Me.columnTadr1 = New Global.System.Data.DataColumn("Tadr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTadr1)
            Me.columnTadr2 = New Global.System.Data.DataColumn("Tadr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTadr2)
            Me.columnTadr3 = New Global.System.Data.DataColumn("Tadr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTadr3)
            Me.columnTadr4 = New Global.System.Data.DataColumn("Tadr4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTadr4)
            Me.columnTtel = New Global.System.Data.DataColumn("Ttel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTtel)
            Me.columnTfax = New Global.System.Data.DataColumn("Tfax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTfax)
            Me.columnTlno = New Global.System.Data.DataColumn("Tlno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTlno)
            Me.columnT2edino = New Global.System.Data.DataColumn("T2edino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT2edino)
            Me.columnT2name = New Global.System.Data.DataColumn("T2name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT2name)
            Me.columnT2yno = New Global.System.Data.DataColumn("T2yno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT2yno)
            Me.columnT2adr1 = New Global.System.Data.DataColumn("T2adr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT2adr1)
            Me.columnT2adr2 = New Global.System.Data.DataColumn("T2adr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT2adr2)
            Me.columnT2adr3 = New Global.System.Data.DataColumn("T2adr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT2adr3)
            Me.columnT2adr4 = New Global.System.Data.DataColumn("T2adr4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT2adr4)
            Me.columnT2tel = New Global.System.Data.DataColumn("T2tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT2tel)
            Me.columnT2fax = New Global.System.Data.DataColumn("T2fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT2fax)
            Me.columnT2lno = New Global.System.Data.DataColumn("T2lno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT2lno)
            Me.columnUhCode = New Global.System.Data.DataColumn("UhCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUhCode)
            Me.columnUtanto = New Global.System.Data.DataColumn("Utanto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtanto)
            Me.columnUsyaryou = New Global.System.Data.DataColumn("Usyaryou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsyaryou)
            Me.columnUedino = New Global.System.Data.DataColumn("Uedino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUedino)
            Me.columnUname = New Global.System.Data.DataColumn("Uname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUname)
            Me.columnUjno = New Global.System.Data.DataColumn("Ujno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUjno)
            Me.columnUjkbn = New Global.System.Data.DataColumn("Ujkbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUjkbn)
            Me.columnUjname = New Global.System.Data.DataColumn("Ujname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUjname)
            Me.columnUjyno = New Global.System.Data.DataColumn("Ujyno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUjyno)
            Me.columnUjadr1 = New Global.System.Data.DataColumn("Ujadr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUjadr1)
            Me.columnUjadr2 = New Global.System.Data.DataColumn("Ujadr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUjadr2)
            Me.columnUjadr3 = New Global.System.Data.DataColumn("Ujadr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUjadr3)
            Me.columnUjadr4 = New Global.System.Data.DataColumn("Ujadr4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUjadr4)
            Me.columnUjtel = New Global.System.Data.DataColumn("Ujtel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUjtel)
            Me.columnTagre = New Global.System.Data.DataColumn("Tagre", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTagre)
            Me.columnTdate = New Global.System.Data.DataColumn("Tdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTdate)
            Me.columnTtanto = New Global.System.Data.DataColumn("Ttanto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTtanto)
            Me.columnTsyaryou = New Global.System.Data.DataColumn("Tsyaryou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsyaryou)
            Me.columnTquant = New Global.System.Data.DataColumn("Tquant", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTquant)
            Me.columnTuncode = New Global.System.Data.DataColumn("Tuncode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTuncode)
            Me.columnTyquant = New Global.System.Data.DataColumn("Tyquant", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTyquant)
            Me.columnTyuncode = New Global.System.Data.DataColumn("Tyuncode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTyuncode)
            Me.columnThtanto = New Global.System.Data.DataColumn("Thtanto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThtanto)
            Me.columnTbikou = New Global.System.Data.DataColumn("Tbikou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTbikou)
            Me.columnErrCnt = New Global.System.Data.DataColumn("ErrCnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrCnt)
            Me.columnweb_KeyNum = New Global.System.Data.DataColumn("web_KeyNum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnweb_KeyNum)
            Me.columnweb_tUnCode = New Global.System.Data.DataColumn("web_tUnCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnweb_tUnCode)
            Me.columnweb_yUnCode = New Global.System.Data.DataColumn("web_yUnCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnweb_yUnCode)
            Me.columnweb_Mno = New Global.System.Data.DataColumn("web_Mno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnweb_Mno)
            Me.columndb_Tcode = New Global.System.Data.DataColumn("db_Tcode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_Tcode)
            Me.columndb_Tname = New Global.System.Data.DataColumn("db_Tname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_Tname)
            Me.columndb_TJcode = New Global.System.Data.DataColumn("db_TJcode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_TJcode)
            Me.columndb_TJname = New Global.System.Data.DataColumn("db_TJname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_TJname)
            Me.columndb_tUnCode = New Global.System.Data.DataColumn("db_tUnCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_tUnCode)
            Me.columndb_tUnName = New Global.System.Data.DataColumn("db_tUnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_tUnName)
            Me.columndb_yUnCode = New Global.System.Data.DataColumn("db_yUnCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_yUnCode)
            Me.columndb_yUnName = New Global.System.Data.DataColumn("db_yUnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_yUnName)
            Me.columnErrFlg = New Global.System.Data.DataColumn("ErrFlg", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrFlg)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAutoNum}, true))
            Me.columnAutoNum.AutoIncrement = true
            Me.columnAutoNum.AutoIncrementSeed = 1
            Me.columnAutoNum.AllowDBNull = false
            Me.columnAutoNum.ReadOnly = true
            Me.columnAutoNum.Unique = true
            Me.columnLayoutNo.DefaultValue = CType("",String)
            Me.columnLayoutNo.MaxLength = 3
            Me.columnKinouNo.DefaultValue = CType(0,Integer)
            Me.columnMno.DefaultValue = CType(0,Decimal)
            Me.columnKukan.DefaultValue = CType(0,Integer)
            Me.columnTedino.DefaultValue = CType("",String)
            Me.columnTedino.MaxLength = 7
            Me.columnTname.DefaultValue = CType("",String)
            Me.columnTname.MaxLength = 260
            Me.columnTyno.DefaultValue = CType("",String)
            Me.columnTyno.MaxLength = 8
            Me.columnTadr1.DefaultValue = CType("",String)
            Me.columnTadr1.MaxLength = 8
            Me.columnTadr2.DefaultValue = CType("",String)
            Me.columnTadr2.MaxLength = 40
            Me.columnTadr3.DefaultValue = CType("",String)
            Me.columnTadr3.MaxLength = 80
            Me.columnTadr4.DefaultValue = CType("",String)
            Me.columnTadr4.MaxLength = 100
            Me.columnTtel.DefaultValue = CType("",String)
            Me.columnTtel.MaxLength = 15
            Me.columnTfax.DefaultValue = CType("",String)
            Me.columnTfax.MaxLength = 15
            Me.columnTlno.DefaultValue = CType(0,Integer)
            Me.columnT2edino.DefaultValue = CType("",String)
            Me.columnT2name.DefaultValue = CType("",String)
            Me.columnT2name.MaxLength = 260
            Me.columnT2yno.DefaultValue = CType("",String)
            Me.columnT2yno.MaxLength = 8
            Me.columnT2adr1.DefaultValue = CType("",String)
            Me.columnT2adr1.MaxLength = 8
            Me.columnT2adr2.DefaultValue = CType("",String)
            Me.columnT2adr2.MaxLength = 40
            Me.columnT2adr3.DefaultValue = CType("",String)
            Me.columnT2adr3.MaxLength = 80
            Me.columnT2adr4.DefaultValue = CType("",String)
            Me.columnT2adr4.MaxLength = 100
            Me.columnT2tel.DefaultValue = CType("",String)
            Me.columnT2tel.MaxLength = 15
            Me.columnT2fax.DefaultValue = CType("",String)
            Me.columnT2fax.MaxLength = 15
            Me.columnT2lno.DefaultValue = CType(0,Integer)
            Me.columnUhCode.DefaultValue = CType(0,Integer)
            Me.columnUtanto.DefaultValue = CType("",String)
            Me.columnUtanto.MaxLength = 24
            Me.columnUsyaryou.DefaultValue = CType("",String)
            Me.columnUsyaryou.MaxLength = 30
            Me.columnUedino.DefaultValue = CType("",String)
            Me.columnUedino.MaxLength = 7
            Me.columnUname.DefaultValue = CType("",String)
            Me.columnUname.MaxLength = 260
            Me.columnUjno.DefaultValue = CType(0,Integer)
            Me.columnUjkbn.DefaultValue = CType(-1,Integer)
            Me.columnUjname.DefaultValue = CType("",String)
            Me.columnUjname.MaxLength = 120
            Me.columnUjyno.DefaultValue = CType("",String)
            Me.columnUjyno.MaxLength = 8
            Me.columnUjadr1.DefaultValue = CType("",String)
            Me.columnUjadr1.MaxLength = 8
            Me.columnUjadr2.DefaultValue = CType("",String)
            Me.columnUjadr2.MaxLength = 40
            Me.columnUjadr3.DefaultValue = CType("",String)
            Me.columnUjadr3.MaxLength = 80
            Me.columnUjadr4.DefaultValue = CType("",String)
            Me.columnUjadr4.MaxLength = 100
            Me.columnUjtel.DefaultValue = CType("",String)
            Me.columnUjtel.MaxLength = 15
            Me.columnTagre.DefaultValue = CType(-1,Integer)
            Me.columnTdate.DefaultValue = CType("",String)
            Me.columnTdate.MaxLength = 8
            Me.columnTtanto.DefaultValue = CType("",String)
            Me.columnTtanto.MaxLength = 24
            Me.columnTsyaryou.DefaultValue = CType("",String)
            Me.columnTsyaryou.MaxLength = 30
            Me.columnTquant.DefaultValue = CType(0,Decimal)
            Me.columnTuncode.DefaultValue = CType(-1,Integer)
            Me.columnTyquant.DefaultValue = CType(0,Decimal)
            Me.columnTyuncode.DefaultValue = CType(-1,Integer)
            Me.columnThtanto.DefaultValue = CType("",String)
            Me.columnThtanto.MaxLength = 24
            Me.columnTbikou.DefaultValue = CType("",String)
            Me.columnTbikou.MaxLength = 256
            Me.columnErrCnt.DefaultValue = CType(0,Integer)
            Me.columnweb_KeyNum.DefaultValue = CType(0,Integer)
            Me.columnweb_tUnCode.DefaultValue = CType(0,Integer)
            Me.columnweb_yUnCode.DefaultValue = CType(0,Integer)
            Me.columnweb_Mno.DefaultValue = CType(0,Decimal)
            Me.columndb_Tcode.DefaultValue = CType(0,Integer)
            Me.columndb_Tname.DefaultValue = CType("",String)
            Me.columndb_Tname.MaxLength = 64
            Me.columndb_TJcode.DefaultValue = CType(0,Integer)
            Me.columndb_TJname.DefaultValue = CType("",String)
            Me.columndb_TJname.MaxLength = 64
            Me.columndb_tUnCode.DefaultValue = CType(0,Integer)
            Me.columndb_tUnName.DefaultValue = CType("",String)
            Me.columndb_tUnName.MaxLength = 4
            Me.columndb_yUnCode.DefaultValue = CType(0,Integer)
            Me.columndb_yUnName.DefaultValue = CType("",String)
            Me.columndb_yUnName.MaxLength = 4
            Me.columnErrFlg.DefaultValue = CType(false,Boolean)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewdtR19Row() As dtR19Row
            Return CType(Me.NewRow,dtR19Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtR19Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtR19Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtR19RowChanged(Me, New dtR19RowChangeEvent(CType(e.Row,dtR19Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtR19RowChanging(Me, New dtR19RowChangeEvent(CType(e.Row,dtR19Row), e.Action))
        End Sub
        
    End Class
    
End Class
