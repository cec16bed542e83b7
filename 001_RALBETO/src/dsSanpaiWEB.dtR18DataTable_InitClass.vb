Option Strict Off
Option Explicit On

Partial Public Class dsSanpaiWEB
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtR18DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds the column schema. Each Columns.Add fixes a column's ordinal in the order written
        ''' here, so AutoNum is column 0 and bJwCsv is the last. Inserting or reordering a column
        ''' shifts every later ordinal, which breaks any code that reads row values by index. A new
        ''' column therefore belongs at the end. Types, defaults and length limits are set only
        ''' after every column has been added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes WriteXml and ReadXml treat each column as a child element
            ' named by the column name. Renaming a column changes that element name, and any
            ' lookup by the name string, too.
            Me.columnAutoNum = New Global.System.Data.DataColumn("AutoNum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' Columns.Add attaches the DataColumn built on the line above to this table. The field
            ' keeps a reference to that same object, so the DefaultValue, MaxLength and key
            ' settings made later through the field change the table's own column. If the column
            ' is re-created after this point, the table keeps the old column and the field points
            ' at a detached one.
            MyBase.Columns.Add(Me.columnAutoNum)
            Me.columnLayoutNo = New Global.System.Data.DataColumn("LayoutNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' LayoutNo lands at ordinal 1, directly after the key. Its three-character cap is set
            ' further down with the other limits, once every column exists. Until then, nothing
            ' limits the values it accepts.
            MyBase.Columns.Add(Me.columnLayoutNo)
            Me.columnKinouNo = New Global.System.Data.DataColumn("KinouNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' KinouNo is typed Integer, and values assigned through a row are converted to that
            ' type. Text such as "12" is stored as the number 12, while text that is not a number
            ' makes the assignment throw instead of storing a zero.
            MyBase.Columns.Add(Me.columnKinouNo)
            ' Mno is Decimal rather than Integer, so it can hold values beyond the Integer range.
            Me.columnMno = New Global.System.Data.DataColumn("Mno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' Mno lands at ordinal 3 and reads back as a boxed Decimal. A caller that converts it
            ' to Integer overflows for any value past the Integer range, even though the column
            ' itself stored that value without complaint.
            MyBase.Columns.Add(Me.columnMno)
            Me.columnManiKbn = New Global.System.Data.DataColumn("ManiKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' ManiKbn sits at ordinal 4 as an Integer. Its -1 default is set further down, so a
            ' freshly created row holds -1 here until a value is assigned.
            MyBase.Columns.Add(Me.columnManiKbn)
            Me.columnHagre = New Global.System.Data.DataColumn("Hagre", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' Hagre is an Integer like ManiKbn and also gets -1 as its default below. An untouched
            ' row therefore holds -1 here, not 0 and not DBNull.
            MyBase.Columns.Add(Me.columnHagre)
            Me.columnMdate = New Global.System.Data.DataColumn("Mdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Mdate is typed String, so nothing parses or checks its content on assignment. Only
            ' the 8-character cap set below is enforced, and any format check has to happen in the
            ' code that fills the row.
            MyBase.Columns.Add(Me.columnMdate)
            Me.columnUnpanEndFlg = New Global.System.Data.DataColumn("UnpanEndFlg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' The three completion flags are Integer rather than Boolean columns. That type lets
            ' them hold the -1 default assigned below, which a Boolean column could not store.
            MyBase.Columns.Add(Me.columnUnpanEndFlg)
            Me.columnSyobunEndFlg = New Global.System.Data.DataColumn("SyobunEndFlg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyobunEndFlg)
            Me.columnSaisyuEndFlg = New Global.System.Data.DataColumn("SaisyuEndFlg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaisyuEndFlg)
            Me.columnKakinDay = New Global.System.Data.DataColumn("KakinDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakinDay)
            Me.columnTourokuDay = New Global.System.Data.DataColumn("TourokuDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTourokuDay)
            Me.columnUnpanEndDay = New Global.System.Data.DataColumn("UnpanEndDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnpanEndDay)
            Me.columnSaisyuEndDay = New Global.System.Data.DataColumn("SaisyuEndDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaisyuEndDay)
            Me.columnYoyakuEndDay = New Global.System.Data.DataColumn("YoyakuEndDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYoyakuEndDay)
            Me.columnSyobunEndKbn = New Global.System.Data.DataColumn("SyobunEndKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' SyobunEndKbn is added right after the text columns that share the 8-character cap.
            ' Its Integer default of 0 is set separately from the -1 given to the three completion
            ' flags.
            MyBase.Columns.Add(Me.columnSyobunEndKbn)
            Me.columnHedino = New Global.System.Data.DataColumn("Hedino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Hedino opens the H group of text columns, which runs through Hfax. SJedino and
            ' SJ2edino open the two groups added later with the same column pattern, and each of
            ' them also carries a trailing lno column.
            MyBase.Columns.Add(Me.columnHedino)
            Me.columnHname = New Global.System.Data.DataColumn("Hname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHname)
            Me.columnHyno = New Global.System.Data.DataColumn("Hyno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyno)
            Me.columnHadr1 = New Global.System.Data.DataColumn("Hadr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHadr1)
            Me.columnHadr2 = New Global.System.Data.DataColumn("Hadr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHadr2)
            Me.columnHadr3 = New Global.System.Data.DataColumn("Hadr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHadr3)
            Me.columnHadr4 = New Global.System.Data.DataColumn("Hadr4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHadr4)
            Me.columnHtel = New Global.System.Data.DataColumn("Htel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHtel)
            Me.columnHfax = New Global.System.Data.DataColumn("Hfax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Hfax closes the H group. The J group added next has no fax column, while the SJ and
            ' SJ2 groups each end in a fax column followed by an Integer lno column.
            MyBase.Columns.Add(Me.columnHfax)
            Me.columnJname = New Global.System.Data.DataColumn("Jname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJname)
            Me.columnJyno = New Global.System.Data.DataColumn("Jyno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJyno)
            Me.columnJadr1 = New Global.System.Data.DataColumn("Jadr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJadr1)
            Me.columnJadr2 = New Global.System.Data.DataColumn("Jadr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJadr2)
            Me.columnJadr3 = New Global.System.Data.DataColumn("Jadr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJadr3)
            Me.columnJadr4 = New Global.System.Data.DataColumn("Jadr4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJadr4)
            Me.columnJtel = New Global.System.Data.DataColumn("Jtel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJtel)
            Me.columnTouroku = New Global.System.Data.DataColumn("Touroku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Touroku and Hikiwata follow the J group as plain text columns. Both later get the
            ' same empty default and the same 24-character cap.
            MyBase.Columns.Add(Me.columnTouroku)
            Me.columnHikiwata = New Global.System.Data.DataColumn("Hikiwata", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikiwata)
            Me.columnLkind = New Global.System.Data.DataColumn("Lkind", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' Lkind, Mkind, Skind and Tkind are four consecutive Integer columns at ordinals 34 to
            ' 37. All four get -1 as their default below.
            MyBase.Columns.Add(Me.columnLkind)
            Me.columnMkind = New Global.System.Data.DataColumn("Mkind", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMkind)
            Me.columnSkind = New Global.System.Data.DataColumn("Skind", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkind)
            Me.columnTkind = New Global.System.Data.DataColumn("Tkind", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTkind)
            Me.columnBunName = New Global.System.Data.DataColumn("BunName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' BunName, KindName and NameName are text columns that later share a 60-character cap.
            ' The db_KindName and db_NameName columns near the end accept only 30 and 40
            ' characters.
            MyBase.Columns.Add(Me.columnBunName)
            Me.columnKindName = New Global.System.Data.DataColumn("KindName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKindName)
            Me.columnNameName = New Global.System.Data.DataColumn("NameName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameName)
            ' Quant, KakuQuant and Squant are Decimal, so fractional quantities are kept as they
            ' are.
            Me.columnQuant = New Global.System.Data.DataColumn("Quant", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' Quant is the first of the Decimal quantity columns. Like Mno, it reads back as a
            ' boxed Decimal, so callers have to convert it explicitly before doing Integer
            ' arithmetic on it.
            MyBase.Columns.Add(Me.columnQuant)
            Me.columnUnCode = New Global.System.Data.DataColumn("UnCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' UnCode, KakuCode, KakuUncd and FgCode are Integer code columns that all get -1 as
            ' their default below. A new row therefore shows -1 in each of them until a value is
            ' assigned.
            MyBase.Columns.Add(Me.columnUnCode)
            Me.columnKakuCode = New Global.System.Data.DataColumn("KakuCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuCode)
            Me.columnKakuQuant = New Global.System.Data.DataColumn("KakuQuant", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuQuant)
            Me.columnKakuUncd = New Global.System.Data.DataColumn("KakuUncd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuUncd)
            Me.columnFgCode = New Global.System.Data.DataColumn("FgCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFgCode)
            Me.columnFgName = New Global.System.Data.DataColumn("FgName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' FgName later gets a 24-character cap, while db_FgName near the end takes only 20.
            ' Copying a 22-character FgName into db_FgName throws.
            MyBase.Columns.Add(Me.columnFgName)
            ' FgQuant is an Integer column, while Quant, KakuQuant, Squant and db_Slno are
            ' Decimal. Only whole numbers can be stored here.
            Me.columnFgQuant = New Global.System.Data.DataColumn("FgQuant", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFgQuant)
            Me.columnSJedino = New Global.System.Data.DataColumn("SJedino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSJedino)
            Me.columnSJname = New Global.System.Data.DataColumn("SJname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSJname)
            Me.columnSJyno = New Global.System.Data.DataColumn("SJyno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSJyno)
            Me.columnSJadr1 = New Global.System.Data.DataColumn("SJadr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSJadr1)
            Me.columnSJadr2 = New Global.System.Data.DataColumn("SJadr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSJadr2)
            Me.columnSJadr3 = New Global.System.Data.DataColumn("SJadr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSJadr3)
            Me.columnSJadr4 = New Global.System.Data.DataColumn("SJadr4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSJadr4)
            Me.columnSJtel = New Global.System.Data.DataColumn("SJtel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSJtel)
            Me.columnSJfax = New Global.System.Data.DataColumn("SJfax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSJfax)
            Me.columnSJlno = New Global.System.Data.DataColumn("SJlno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' SJlno closes the SJ group as an Integer column. Its default of 0 is set below,
            ' unlike the -1 default that the code columns before it receive.
            MyBase.Columns.Add(Me.columnSJlno)
            Me.columnSJ2edino = New Global.System.Data.DataColumn("SJ2edino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSJ2edino)
            Me.columnSJ2name = New Global.System.Data.DataColumn("SJ2name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSJ2name)
            Me.columnSJ2yno = New Global.System.Data.DataColumn("SJ2yno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSJ2yno)
            Me.columnSJ2adr1 = New Global.System.Data.DataColumn("SJ2adr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSJ2adr1)
            Me.columnSJ2adr2 = New Global.System.Data.DataColumn("SJ2adr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSJ2adr2)
            Me.columnSJ2adr3 = New Global.System.Data.DataColumn("SJ2adr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSJ2adr3)
            Me.columnSJ2adr4 = New Global.System.Data.DataColumn("SJ2adr4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSJ2adr4)
            Me.columnSJ2tel = New Global.System.Data.DataColumn("SJ2tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSJ2tel)
            Me.columnSJ2fax = New Global.System.Data.DataColumn("SJ2fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSJ2fax)
            Me.columnSJ2lno = New Global.System.Data.DataColumn("SJ2lno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' SJ2lno closes the SJ2 group and mirrors SJlno in type and default. The SJ2 text
            ' columns mirror the SJ text columns' caps one for one.
            MyBase.Columns.Add(Me.columnSJ2lno)
            Me.columnShCode = New Global.System.Data.DataColumn("ShCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' ShCode is an Integer code column with a -1 default below, and ShName is its text
            ' partner. The db_ShCode and db_ShName columns near the end get 0 and a shorter cap
            ' instead.
            MyBase.Columns.Add(Me.columnShCode)
            Me.columnShName = New Global.System.Data.DataColumn("ShName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShName)
            Me.columnSagre = New Global.System.Data.DataColumn("Sagre", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSagre)
            Me.columnSdate = New Global.System.Data.DataColumn("Sdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSdate)
            Me.columnLdate = New Global.System.Data.DataColumn("Ldate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLdate)
            Me.columnSquant = New Global.System.Data.DataColumn("Squant", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' Squant is the third Decimal quantity column after Quant and KakuQuant, and it also
            ' starts at 0. Suncode, added next, starts at -1 like the other imported code columns.
            MyBase.Columns.Add(Me.columnSquant)
            Me.columnSuncode = New Global.System.Data.DataColumn("Suncode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuncode)
            Me.columnSunpan = New Global.System.Data.DataColumn("Sunpan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSunpan)
            Me.columnSsyaryou = New Global.System.Data.DataColumn("Ssyaryou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSsyaryou)
            Me.columnShoukoku = New Global.System.Data.DataColumn("Shoukoku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoukoku)
            Me.columnStanto = New Global.System.Data.DataColumn("Stanto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStanto)
            Me.columnShoukokuDay = New Global.System.Data.DataColumn("ShoukokuDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoukokuDay)
            Me.columnSmemo = New Global.System.Data.DataColumn("Smemo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmemo)
            Me.columnYoyakuKengen = New Global.System.Data.DataColumn("YoyakuKengen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' YoyakuKengen, SaisyuKisai and TyukanKanri are Integer columns that each get a -1
            ' default below, the same as the three completion flags.
            MyBase.Columns.Add(Me.columnYoyakuKengen)
            Me.columnSaisyuKisai = New Global.System.Data.DataColumn("SaisyuKisai", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaisyuKisai)
            Me.columnTyukanKanri = New Global.System.Data.DataColumn("TyukanKanri", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTyukanKanri)
            Me.columnSSdate = New Global.System.Data.DataColumn("SSdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSdate)
            Me.columnSaisyuDay = New Global.System.Data.DataColumn("SaisyuDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaisyuDay)
            Me.columnSyuseiDay = New Global.System.Data.DataColumn("SyuseiDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyuseiDay)
            Me.columnDeleteFlg = New Global.System.Data.DataColumn("DeleteFlg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' DeleteFlg is an ordinary Integer column. Nothing in this table filters or hides rows
            ' by it, so rows with any DeleteFlg value are still returned by Rows and Select unless
            ' a caller's filter excludes them.
            MyBase.Columns.Add(Me.columnDeleteFlg)
            Me.columnDeleteDay = New Global.System.Data.DataColumn("DeleteDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleteDay)
            Me.columnLastDay = New Global.System.Data.DataColumn("LastDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastDay)
            Me.columnR02cnt = New Global.System.Data.DataColumn("R02cnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' The eight R-count columns are Integer and added in a fixed order that index-based
            ' readers depend on. R19cnt, for example, sits between R02cnt and R04cnt.
            MyBase.Columns.Add(Me.columnR02cnt)
            Me.columnR19cnt = New Global.System.Data.DataColumn("R19cnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR19cnt)
            Me.columnR04cnt = New Global.System.Data.DataColumn("R04cnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR04cnt)
            Me.columnR13cnt = New Global.System.Data.DataColumn("R13cnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR13cnt)
            Me.columnR05cnt = New Global.System.Data.DataColumn("R05cnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR05cnt)
            Me.columnR06cnt = New Global.System.Data.DataColumn("R06cnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR06cnt)
            Me.columnR08cnt = New Global.System.Data.DataColumn("R08cnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR08cnt)
            Me.columnR32cnt = New Global.System.Data.DataColumn("R32cnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR32cnt)
            Me.columnOther1 = New Global.System.Data.DataColumn("Other1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Other1, Other2 and Other3 are String columns, not Char columns. Each accepts a
            ' one-character string, while a two-character value throws once their cap is set
            ' below.
            MyBase.Columns.Add(Me.columnOther1)
            Me.columnOther2 = New Global.System.Data.DataColumn("Other2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther2)
            Me.columnOther3 = New Global.System.Data.DataColumn("Other3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther3)
            Me.columnErrCnt = New Global.System.Data.DataColumn("ErrCnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' ErrCnt is a plain Integer with no constraint. Nothing in the schema ties its value
            ' to ErrFlg or ErrKbn, so keeping them consistent is left to the code that writes
            ' rows.
            MyBase.Columns.Add(Me.columnErrCnt)
            Me.columnweb_KeyNum = New Global.System.Data.DataColumn("web_KeyNum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' The web_ columns form a block of Integer columns added in a fixed order, and all of
            ' them get 0 as their default below.
            MyBase.Columns.Add(Me.columnweb_KeyNum)
            Me.columnweb_KindCode = New Global.System.Data.DataColumn("web_KindCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnweb_KindCode)
            Me.columnweb_NameCode = New Global.System.Data.DataColumn("web_NameCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnweb_NameCode)
            Me.columnweb_FgCode = New Global.System.Data.DataColumn("web_FgCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnweb_FgCode)
            Me.columnweb_UnCode = New Global.System.Data.DataColumn("web_UnCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnweb_UnCode)
            Me.columnweb_CoCode = New Global.System.Data.DataColumn("web_CoCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnweb_CoCode)
            Me.columnweb_ShCode = New Global.System.Data.DataColumn("web_ShCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnweb_ShCode)
            Me.columnweb_Ukbn = New Global.System.Data.DataColumn("web_Ukbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnweb_Ukbn)
            Me.columnweb_hUnCode = New Global.System.Data.DataColumn("web_hUnCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnweb_hUnCode)
            Me.columnweb_sUnCode = New Global.System.Data.DataColumn("web_sUnCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnweb_sUnCode)
            Me.columnweb_ShiroNumber = New Global.System.Data.DataColumn("web_ShiroNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnweb_ShiroNumber)
            Me.columnweb_KingNumber = New Global.System.Data.DataColumn("web_KingNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnweb_KingNumber)
            Me.columndb_Hcode = New Global.System.Data.DataColumn("db_Hcode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' The db_ block pairs each Integer code column with a String name column in
            ' code-then-name order. db_Slno and db_ManiKbn are the two exceptions in type.
            MyBase.Columns.Add(Me.columndb_Hcode)
            Me.columndb_Hname = New Global.System.Data.DataColumn("db_Hname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_Hname)
            Me.columndb_Jcode = New Global.System.Data.DataColumn("db_Jcode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_Jcode)
            Me.columndb_Jname = New Global.System.Data.DataColumn("db_Jname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_Jname)
            Me.columndb_Scode = New Global.System.Data.DataColumn("db_Scode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_Scode)
            Me.columndb_Sname = New Global.System.Data.DataColumn("db_Sname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_Sname)
            Me.columndb_SJcode = New Global.System.Data.DataColumn("db_SJcode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_SJcode)
            Me.columndb_SJname = New Global.System.Data.DataColumn("db_SJname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_SJname)
            ' db_ManiKbn is Short, while ManiKbn above is Integer.
            Me.columndb_ManiKbn = New Global.System.Data.DataColumn("db_ManiKbn", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            ' db_ManiKbn is stored as Short. Assigning an Integer value outside the Short range,
            ' such as 40000, fails the conversion and the assignment throws.
            MyBase.Columns.Add(Me.columndb_ManiKbn)
            Me.columndb_ManiKbnName = New Global.System.Data.DataColumn("db_ManiKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' db_ManiKbnName later gets a 10-character cap, the shortest in the db_ block after
            ' db_UnName and db_sUnName at 4 and db_CoName at 8.
            MyBase.Columns.Add(Me.columndb_ManiKbnName)
            Me.columndb_KindCode = New Global.System.Data.DataColumn("db_KindCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_KindCode)
            Me.columndb_KindName = New Global.System.Data.DataColumn("db_KindName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_KindName)
            Me.columndb_NameCode = New Global.System.Data.DataColumn("db_NameCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_NameCode)
            Me.columndb_NameName = New Global.System.Data.DataColumn("db_NameName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_NameName)
            Me.columndb_UnCode = New Global.System.Data.DataColumn("db_UnCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_UnCode)
            Me.columndb_UnName = New Global.System.Data.DataColumn("db_UnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_UnName)
            Me.columndb_FgCode = New Global.System.Data.DataColumn("db_FgCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_FgCode)
            Me.columndb_FgName = New Global.System.Data.DataColumn("db_FgName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_FgName)
            Me.columndb_CoCode = New Global.System.Data.DataColumn("db_CoCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_CoCode)
            Me.columndb_CoName = New Global.System.Data.DataColumn("db_CoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_CoName)
            Me.columndb_ShCode = New Global.System.Data.DataColumn("db_ShCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_ShCode)
            Me.columndb_ShName = New Global.System.Data.DataColumn("db_ShName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_ShName)
            ' db_Slno is Decimal and defaults to 0.
            Me.columndb_Slno = New Global.System.Data.DataColumn("db_Slno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' db_Slno sits between db_ShName and db_sUnCode and is the only Decimal column in the
            ' db_ block. Reading it gives back a boxed Decimal, not an Integer.
            MyBase.Columns.Add(Me.columndb_Slno)
            Me.columndb_sUnCode = New Global.System.Data.DataColumn("db_sUnCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_sUnCode)
            Me.columndb_sUnName = New Global.System.Data.DataColumn("db_sUnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndb_sUnName)
            ' ErrFlg and bJwCsv are the only Boolean columns.
            Me.columnErrFlg = New Global.System.Data.DataColumn("ErrFlg", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            ' ErrFlg is Boolean, while ErrKbn, WarnKbn and ManiErr after it are Integer. A caller
            ' can therefore test ErrFlg directly but has to compare the others against numbers.
            MyBase.Columns.Add(Me.columnErrFlg)
            Me.columnErrKbn = New Global.System.Data.DataColumn("ErrKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrKbn)
            Me.columnWarnKbn = New Global.System.Data.DataColumn("WarnKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWarnKbn)
            Me.columnManiErr = New Global.System.Data.DataColumn("ManiErr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManiErr)
            Me.columnbJwCsv = New Global.System.Data.DataColumn("bJwCsv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            ' bJwCsv is the last column added, so its ordinal equals the column count minus one.
            ' When rows are added from an object array, values are matched to columns by position,
            ' and a shorter array leaves the trailing columns at their defaults.
            MyBase.Columns.Add(Me.columnbJwCsv)
            ' Makes AutoNum the table's primary key, because the last argument is True. Rows.Find
            ' then looks rows up by this number, and two rows with the same AutoNum are rejected.
            ' The constraint is added while the table is still empty, so no existing rows can fail
            ' it.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAutoNum}, true))
            ' New rows are numbered from AutoIncrementSeed with the default step of 1. The first
            ' three rows added get 1, 2 and 3, so callers never need to supply this value.
            Me.columnAutoNum.AutoIncrement = true
            ' The counter only moves forward. After rows numbered 1, 2 and 3 are added and row 2
            ' is removed, the next row still gets 4, so AutoNum values can have gaps and do not
            ' equal a row's position in Rows.
            Me.columnAutoNum.AutoIncrementSeed = 1
            ' With nulls disallowed, the primary key always holds a value.
            Me.columnAutoNum.AllowDBNull = false
            ' Once a row belongs to the table, assigning to AutoNum throws. The number can be read
            ' but not changed after it is given.
            Me.columnAutoNum.ReadOnly = true
            ' Constraint1 above already makes this column unique. Setting Unique here keeps the
            ' column flag consistent with that constraint.
            Me.columnAutoNum.Unique = true
            ' Every String column gets an empty-string default, so new rows hold "" rather than
            ' DBNull. Hfax is the one exception. Code that checks for DBNull on these columns will
            ' not catch rows that were never filled.
            Me.columnLayoutNo.DefaultValue = CType("",String)
            ' MaxLength is enforced when a value is assigned. A four-character LayoutNo is
            ' rejected with an exception, not shortened.
            Me.columnLayoutNo.MaxLength = 3
            ' KinouNo and Mno start at 0.
            Me.columnKinouNo.DefaultValue = CType(0,Integer)
            ' The default is given as a Decimal to match the column's type. A new row's Mno reads
            ' back as 0, so a test for an unset Mno has to look for 0 rather than DBNull.
            Me.columnMno.DefaultValue = CType(0,Decimal)
            ' ManiKbn defaults to -1 as an Integer, while db_ManiKbn defaults to 0 as a Short.
            ' Code that compares the two must allow for the different types and for the different
            ' values an untouched row holds.
            Me.columnManiKbn.DefaultValue = CType(-1,Integer)
            ' Hagre's -1 default matches ManiKbn's. An untouched row holds -1 in both, so a value
            ' of 0 in either one means it was assigned.
            Me.columnHagre.DefaultValue = CType(-1,Integer)
            ' An empty string here, with the 8-character cap on the next line, means an untouched
            ' row passes the length check. Code that tests for a filled Mdate has to check for "",
            ' not DBNull.
            Me.columnMdate.DefaultValue = CType("",String)
            ' The date-like columns are stored as text of at most 8 characters. Assigning a longer
            ' string, such as one with separators added, throws instead of truncating.
            Me.columnMdate.MaxLength = 8
            ' The three completion flags default to -1. Neither 0 nor 1 is what a new row holds.
            Me.columnUnpanEndFlg.DefaultValue = CType(-1,Integer)
            Me.columnSyobunEndFlg.DefaultValue = CType(-1,Integer)
            ' All three completion flags now default to -1. A new row shows -1, -1, -1 across
            ' UnpanEndFlg, SyobunEndFlg and SaisyuEndFlg until each flag is assigned.
            Me.columnSaisyuEndFlg.DefaultValue = CType(-1,Integer)
            Me.columnKakinDay.DefaultValue = CType("",String)
            Me.columnKakinDay.MaxLength = 8
            Me.columnTourokuDay.DefaultValue = CType("",String)
            ' TourokuDay follows the same default-and-cap pair as Mdate and KakinDay. An
            ' 8-character value is stored, while a 9-character one throws.
            Me.columnTourokuDay.MaxLength = 8
            Me.columnUnpanEndDay.DefaultValue = CType("",String)
            Me.columnUnpanEndDay.MaxLength = 8
            Me.columnSaisyuEndDay.DefaultValue = CType("",String)
            Me.columnSaisyuEndDay.MaxLength = 8
            Me.columnYoyakuEndDay.DefaultValue = CType("",String)
            Me.columnYoyakuEndDay.MaxLength = 8
            ' SyobunEndKbn defaults to 0, not -1 like the completion flags above it.
            Me.columnSyobunEndKbn.DefaultValue = CType(0,Integer)
            ' Hedino's empty default is shorter than its 7-character cap, so a new row never
            ' breaks the limit before a value is assigned.
            Me.columnHedino.DefaultValue = CType("",String)
            ' The Hedino, SJedino and SJ2edino columns share the 7-character limit.
            Me.columnHedino.MaxLength = 7
            Me.columnHname.DefaultValue = CType("",String)
            ' Hname allows 260 characters, but db_Hname is capped at 64. Copying a long imported
            ' name into the db_ column throws once it passes 64 characters. The SJname/db_SJname
            ' and Jname/db_Jname pairs differ in the same way.
            Me.columnHname.MaxLength = 260
            Me.columnHyno.DefaultValue = CType("",String)
            ' Hyno takes at most 8 characters. An 8-character value is stored, while a 9-character
            ' one makes the assignment throw, leaving the previous value in place.
            Me.columnHyno.MaxLength = 8
            Me.columnHadr1.DefaultValue = CType("",String)
            ' Hadr1 is limited to 8 characters, the same as Hyno, while Hadr2, Hadr3 and Hadr4
            ' allow 40, 80 and 100. The J, SJ and SJ2 address columns repeat this pattern.
            Me.columnHadr1.MaxLength = 8
            Me.columnHadr2.DefaultValue = CType("",String)
            ' The cap grows across the address columns from 40 to 80 to 100. A 60-character value
            ' fits Hadr3 and Hadr4 but throws if it is assigned to Hadr2.
            Me.columnHadr2.MaxLength = 40
            Me.columnHadr3.DefaultValue = CType("",String)
            Me.columnHadr3.MaxLength = 80
            Me.columnHadr4.DefaultValue = CType("",String)
            Me.columnHadr4.MaxLength = 100
            Me.columnHtel.DefaultValue = CType("",String)
            ' Htel and Hfax share a 15-character cap. A 16-character value in either one throws.
            Me.columnHtel.MaxLength = 15
            ' Hfax sets a length limit but no default, unlike every other string column here. New
            ' rows hold DBNull in this column rather than an empty string, so readers must test
            ' for DBNull before using the value as text.
            Me.columnHfax.MaxLength = 15
            Me.columnJname.DefaultValue = CType("",String)
            ' Jname allows 120 characters, while Hname, SJname and SJ2name allow 260. A
            ' 150-character name fits Hname but not Jname.
            Me.columnJname.MaxLength = 120
            Me.columnJyno.DefaultValue = CType("",String)
            Me.columnJyno.MaxLength = 8
            Me.columnJadr1.DefaultValue = CType("",String)
            Me.columnJadr1.MaxLength = 8
            Me.columnJadr2.DefaultValue = CType("",String)
            Me.columnJadr2.MaxLength = 40
            Me.columnJadr3.DefaultValue = CType("",String)
            Me.columnJadr3.MaxLength = 80
            Me.columnJadr4.DefaultValue = CType("",String)
            Me.columnJadr4.MaxLength = 100
            Me.columnJtel.DefaultValue = CType("",String)
            Me.columnJtel.MaxLength = 15
            Me.columnTouroku.DefaultValue = CType("",String)
            ' Touroku and Hikiwata share a 24-character limit.
            Me.columnTouroku.MaxLength = 24
            Me.columnHikiwata.DefaultValue = CType("",String)
            ' Hikiwata now has the same empty default and 24-character cap as Touroku.
            Me.columnHikiwata.MaxLength = 24
            ' The kind columns and the other imported code columns default to -1, while the web_
            ' and db_ code columns default to 0. A test for an unset value has to use the right
            ' sentinel for each group.
            Me.columnLkind.DefaultValue = CType(-1,Integer)
            Me.columnMkind.DefaultValue = CType(-1,Integer)
            Me.columnSkind.DefaultValue = CType(-1,Integer)
            ' Once Tkind is set, all four kind columns hold -1 on a new row.
            Me.columnTkind.DefaultValue = CType(-1,Integer)
            Me.columnBunName.DefaultValue = CType("",String)
            ' BunName takes up to 60 characters. KindName and NameName get the same cap on the
            ' lines below.
            Me.columnBunName.MaxLength = 60
            Me.columnKindName.DefaultValue = CType("",String)
            Me.columnKindName.MaxLength = 60
            Me.columnNameName.DefaultValue = CType("",String)
            Me.columnNameName.MaxLength = 60
            ' The Decimal quantity columns Quant, KakuQuant and Squant all start at 0, the same
            ' value as FgQuant, so a 0 quantity does not show whether the column was ever
            ' assigned.
            Me.columnQuant.DefaultValue = CType(0,Decimal)
            ' UnCode starts at -1, while the web_UnCode and db_UnCode columns start at 0. An
            ' untouched row therefore holds different values in the three code columns.
            Me.columnUnCode.DefaultValue = CType(-1,Integer)
            Me.columnKakuCode.DefaultValue = CType(-1,Integer)
            Me.columnKakuQuant.DefaultValue = CType(0,Decimal)
            ' KakuUncd starts at -1, the same as UnCode and KakuCode.
            Me.columnKakuUncd.DefaultValue = CType(-1,Integer)
            Me.columnFgCode.DefaultValue = CType(-1,Integer)
            Me.columnFgName.DefaultValue = CType("",String)
            ' FgName is capped at 24 and db_FgName at 20, so values of 21 to 24 characters fit the
            ' first but not the second.
            Me.columnFgName.MaxLength = 24
            ' FgQuant starts at 0, the same as the Decimal quantity columns.
            Me.columnFgQuant.DefaultValue = CType(0,Integer)
            Me.columnSJedino.DefaultValue = CType("",String)
            ' SJedino and SJ2edino take the same 7-character cap as Hedino.
            Me.columnSJedino.MaxLength = 7
            Me.columnSJname.DefaultValue = CType("",String)
            Me.columnSJname.MaxLength = 260
            Me.columnSJyno.DefaultValue = CType("",String)
            Me.columnSJyno.MaxLength = 8
            Me.columnSJadr1.DefaultValue = CType("",String)
            Me.columnSJadr1.MaxLength = 8
            Me.columnSJadr2.DefaultValue = CType("",String)
            Me.columnSJadr2.MaxLength = 40
            Me.columnSJadr3.DefaultValue = CType("",String)
            Me.columnSJadr3.MaxLength = 80
            Me.columnSJadr4.DefaultValue = CType("",String)
            Me.columnSJadr4.MaxLength = 100
            Me.columnSJtel.DefaultValue = CType("",String)
            Me.columnSJtel.MaxLength = 15
            Me.columnSJfax.DefaultValue = CType("",String)
            ' SJfax, unlike Hfax, gets an empty-string default. A new row reads "" here and DBNull
            ' in Hfax, so the two fax columns need different empty checks.
            Me.columnSJfax.MaxLength = 15
            ' SJlno and SJ2lno are Integer and default to 0.
            Me.columnSJlno.DefaultValue = CType(0,Integer)
            ' The SJ2 group now repeats the SJ group's defaults and caps column by column: 7, 260,
            ' 8, 8, 40, 80, 100, 15 and 15.
            Me.columnSJ2edino.DefaultValue = CType("",String)
            Me.columnSJ2edino.MaxLength = 7
            Me.columnSJ2name.DefaultValue = CType("",String)
            Me.columnSJ2name.MaxLength = 260
            Me.columnSJ2yno.DefaultValue = CType("",String)
            Me.columnSJ2yno.MaxLength = 8
            Me.columnSJ2adr1.DefaultValue = CType("",String)
            Me.columnSJ2adr1.MaxLength = 8
            Me.columnSJ2adr2.DefaultValue = CType("",String)
            Me.columnSJ2adr2.MaxLength = 40
            Me.columnSJ2adr3.DefaultValue = CType("",String)
            Me.columnSJ2adr3.MaxLength = 80
            Me.columnSJ2adr4.DefaultValue = CType("",String)
            Me.columnSJ2adr4.MaxLength = 100
            Me.columnSJ2tel.DefaultValue = CType("",String)
            Me.columnSJ2tel.MaxLength = 15
            Me.columnSJ2fax.DefaultValue = CType("",String)
            Me.columnSJ2fax.MaxLength = 15
            ' SJ2lno gets the same 0 default as SJlno.
            Me.columnSJ2lno.DefaultValue = CType(0,Integer)
            Me.columnShCode.DefaultValue = CType(-1,Integer)
            Me.columnShName.DefaultValue = CType("",String)
            ' ShName allows 30 characters, while db_ShName allows only 20. Copying one into the
            ' other can throw for names between 21 and 30 characters.
            Me.columnShName.MaxLength = 30
            ' Sagre starts at -1, the same as Hagre.
            Me.columnSagre.DefaultValue = CType(-1,Integer)
            Me.columnSdate.DefaultValue = CType("",String)
            ' Sdate and Ldate share the 8-character cap used by the other day columns.
            Me.columnSdate.MaxLength = 8
            Me.columnLdate.DefaultValue = CType("",String)
            Me.columnLdate.MaxLength = 8
            Me.columnSquant.DefaultValue = CType(0,Decimal)
            ' Suncode starts at -1, the same as UnCode.
            Me.columnSuncode.DefaultValue = CType(-1,Integer)
            Me.columnSunpan.DefaultValue = CType("",String)
            Me.columnSunpan.MaxLength = 24
            Me.columnSsyaryou.DefaultValue = CType("",String)
            ' Ssyaryou takes up to 30 characters, as ShName does. Sunpan, Shoukoku and Stanto
            ' around it take 24.
            Me.columnSsyaryou.MaxLength = 30
            Me.columnShoukoku.DefaultValue = CType("",String)
            Me.columnShoukoku.MaxLength = 24
            Me.columnStanto.DefaultValue = CType("",String)
            Me.columnStanto.MaxLength = 24
            Me.columnShoukokuDay.DefaultValue = CType("",String)
            ' ShoukokuDay follows the same empty-default, 8-character pattern.
            Me.columnShoukokuDay.MaxLength = 8
            Me.columnSmemo.DefaultValue = CType("",String)
            ' Smemo allows up to 256 characters, the longest limit apart from the 260-character
            ' name columns.
            Me.columnSmemo.MaxLength = 256
            Me.columnYoyakuKengen.DefaultValue = CType(-1,Integer)
            Me.columnSaisyuKisai.DefaultValue = CType(-1,Integer)
            ' YoyakuKengen, SaisyuKisai and TyukanKanri all now default to -1.
            Me.columnTyukanKanri.DefaultValue = CType(-1,Integer)
            Me.columnSSdate.DefaultValue = CType("",String)
            Me.columnSSdate.MaxLength = 8
            Me.columnSaisyuDay.DefaultValue = CType("",String)
            Me.columnSaisyuDay.MaxLength = 8
            Me.columnSyuseiDay.DefaultValue = CType("",String)
            ' SSdate, SaisyuDay and SyuseiDay each take at most 8 characters and start as "".
            Me.columnSyuseiDay.MaxLength = 8
            ' DeleteFlg starts at 0, and DeleteDay starts empty.
            Me.columnDeleteFlg.DefaultValue = CType(0,Integer)
            Me.columnDeleteDay.DefaultValue = CType("",String)
            ' DeleteDay follows the other day columns with an 8-character cap.
            Me.columnDeleteDay.MaxLength = 8
            Me.columnLastDay.DefaultValue = CType("",String)
            ' LastDay follows the same pattern, with an empty default and an 8-character cap.
            Me.columnLastDay.MaxLength = 8
            ' The R-count columns all start at 0. Their order among the columns does not follow
            ' their numeric suffixes.
            Me.columnR02cnt.DefaultValue = CType(0,Integer)
            Me.columnR19cnt.DefaultValue = CType(0,Integer)
            Me.columnR04cnt.DefaultValue = CType(0,Integer)
            Me.columnR13cnt.DefaultValue = CType(0,Integer)
            Me.columnR05cnt.DefaultValue = CType(0,Integer)
            Me.columnR06cnt.DefaultValue = CType(0,Integer)
            Me.columnR08cnt.DefaultValue = CType(0,Integer)
            ' After this line, all eight R-count columns hold 0 on a new row, so a sum across them
            ' for an untouched row is 0.
            Me.columnR32cnt.DefaultValue = CType(0,Integer)
            Me.columnOther1.DefaultValue = CType("",String)
            ' Other1 to Other3 each hold at most one character, and they start out empty.
            Me.columnOther1.MaxLength = 1
            Me.columnOther2.DefaultValue = CType("",String)
            Me.columnOther2.MaxLength = 1
            Me.columnOther3.DefaultValue = CType("",String)
            ' Other3 finishes the trio. Assigning "" to any of the three is within the cap and is
            ' also their default value.
            Me.columnOther3.MaxLength = 1
            ' ErrCnt starts at 0 on every new row.
            Me.columnErrCnt.DefaultValue = CType(0,Integer)
            ' All web_ columns start at 0. A 0 here cannot be told apart from a real code 0 by
            ' value alone.
            Me.columnweb_KeyNum.DefaultValue = CType(0,Integer)
            ' Because the web_ columns default to 0 rather than DBNull, IsNull checks on them
            ' return False even for rows that were never filled.
            Me.columnweb_KindCode.DefaultValue = CType(0,Integer)
            Me.columnweb_NameCode.DefaultValue = CType(0,Integer)
            Me.columnweb_FgCode.DefaultValue = CType(0,Integer)
            Me.columnweb_UnCode.DefaultValue = CType(0,Integer)
            Me.columnweb_CoCode.DefaultValue = CType(0,Integer)
            Me.columnweb_ShCode.DefaultValue = CType(0,Integer)
            Me.columnweb_Ukbn.DefaultValue = CType(0,Integer)
            Me.columnweb_hUnCode.DefaultValue = CType(0,Integer)
            Me.columnweb_sUnCode.DefaultValue = CType(0,Integer)
            Me.columnweb_ShiroNumber.DefaultValue = CType(0,Integer)
            Me.columnweb_KingNumber.DefaultValue = CType(0,Integer)
            ' db_Hcode and the other db_ code columns start at 0, while the matching imported code
            ' columns start at -1. Code that compares a db_ code against its imported counterpart
            ' on an untouched row sees 0 against -1.
            Me.columndb_Hcode.DefaultValue = CType(0,Integer)
            Me.columndb_Hname.DefaultValue = CType("",String)
            ' db_Hname takes up to 64 characters, as do db_Jname, db_Sname and db_SJname below.
            Me.columndb_Hname.MaxLength = 64
            Me.columndb_Jcode.DefaultValue = CType(0,Integer)
            Me.columndb_Jname.DefaultValue = CType("",String)
            Me.columndb_Jname.MaxLength = 64
            Me.columndb_Scode.DefaultValue = CType(0,Integer)
            Me.columndb_Sname.DefaultValue = CType("",String)
            Me.columndb_Sname.MaxLength = 64
            Me.columndb_SJcode.DefaultValue = CType(0,Integer)
            Me.columndb_SJname.DefaultValue = CType("",String)
            Me.columndb_SJname.MaxLength = 64
            ' The default is typed Short to match this column's DataType, which is the only Short
            ' column in the table.
            Me.columndb_ManiKbn.DefaultValue = CType(0,Short)
            Me.columndb_ManiKbnName.DefaultValue = CType("",String)
            ' db_ManiKbnName takes at most 10 characters, so an 11-character value throws.
            Me.columndb_ManiKbnName.MaxLength = 10
            Me.columndb_KindCode.DefaultValue = CType(0,Integer)
            Me.columndb_KindName.DefaultValue = CType("",String)
            ' db_KindName allows 30 characters against KindName's 60. Copying a 45-character
            ' KindName into it throws.
            Me.columndb_KindName.MaxLength = 30
            Me.columndb_NameCode.DefaultValue = CType(0,Integer)
            Me.columndb_NameName.DefaultValue = CType("",String)
            ' db_NameName allows 40 characters against NameName's 60, so values of 41 to 60
            ' characters fit NameName only.
            Me.columndb_NameName.MaxLength = 40
            Me.columndb_UnCode.DefaultValue = CType(0,Integer)
            Me.columndb_UnName.DefaultValue = CType("",String)
            ' db_UnName and db_sUnName hold at most 4 characters, and db_CoName at most 8.
            Me.columndb_UnName.MaxLength = 4
            Me.columndb_FgCode.DefaultValue = CType(0,Integer)
            Me.columndb_FgName.DefaultValue = CType("",String)
            ' db_FgName's 20-character cap is 4 short of FgName's 24.
            Me.columndb_FgName.MaxLength = 20
            Me.columndb_CoCode.DefaultValue = CType(0,Integer)
            Me.columndb_CoName.DefaultValue = CType("",String)
            Me.columndb_CoName.MaxLength = 8
            Me.columndb_ShCode.DefaultValue = CType(0,Integer)
            Me.columndb_ShName.DefaultValue = CType("",String)
            Me.columndb_ShName.MaxLength = 20
            Me.columndb_Slno.DefaultValue = CType(0,Decimal)
            ' db_sUnCode starts at 0, and db_sUnName's 4-character cap follows, matching
            ' db_UnName.
            Me.columndb_sUnCode.DefaultValue = CType(0,Integer)
            Me.columndb_sUnName.DefaultValue = CType("",String)
            Me.columndb_sUnName.MaxLength = 4
            ' New rows start with ErrFlg False and ErrKbn, WarnKbn and ManiErr at 0. A row counts
            ' as flagged only after one of these is set.
            Me.columnErrFlg.DefaultValue = CType(false,Boolean)
            Me.columnErrKbn.DefaultValue = CType(0,Integer)
            Me.columnWarnKbn.DefaultValue = CType(0,Integer)
            ' ManiErr's 0 default completes the error group, so an untouched row holds False, 0, 0
            ' and 0 across ErrFlg, ErrKbn, WarnKbn and ManiErr.
            Me.columnManiErr.DefaultValue = CType(0,Integer)
            ' bJwCsv starts False on every new row.
            Me.columnbJwCsv.DefaultValue = CType(false,Boolean)
        End Sub
        
    End Class
    
End Class
