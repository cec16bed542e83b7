' Gives a typed DataSet its XML round trip and its cached typed-table fields, working against one
' fixed set of table names. InitClass builds every typed table and adds it to Tables, and InitVars
' copies Tables back into the fields by name. Any path that replaces or removes tables (the XML
' read, SchemaChanged) ends by calling InitVars, so the fields and the collection stay in step.
' GetSchemaSerializable turns the DataSet's own schema into an XmlSchema. GetTypedDataSetSchema
' uses it to register that schema in a schema set once. Option Strict Off permits implicit
' narrowing and late binding in this file, while Option Explicit On still requires every variable
' to be declared.
Option Strict Off
Option Explicit On

Partial Public Class dsSanpaiWEB
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Rebuilds the set from serialized XML. The debugger steps over this and every other member
    ''' marked DebuggerNonUserCode, so breakpoints inside them are only hit when that setting is
    ''' turned off. The schema mode found in the reader decides whether the table structure comes
    ''' from the XML or from the tables already built here. Both branches end with InitVars, because
    ''' after reading, the typed fields may point at tables that are no longer in the collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' DetermineSchemaSerializationMode looks at the incoming XML itself. IncludeSchema means
        ' the stream carries a full schema, so the existing structure is thrown away and rebuilt
        ' from it. Any other result keeps the current tables and only reads data into them.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset empties Tables, so typed tables made earlier by InitClass are gone. A table
            ' named below but absent from the stream is not recreated, and its field becomes
            ' Nothing after InitVars.
            Me.Reset
            ' The stream is first read into an untyped DataSet. Its tables can then be inspected
            ' by name before anything is put into this set.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            ' Each known name is checked separately, and a typed table is made from the plain
            ' table of the same name only when it exists. Unknown tables are left for the Merge
            ' call below. The lookup key must match the name written in the XML, not the class
            ' name.
            If (Not (ds.Tables("m05_inner_m06")) Is Nothing) Then
                MyBase.Tables.Add(New m05_inner_m06DataTable(ds.Tables("m05_inner_m06")))
            End If
            If (Not (ds.Tables("m01_left_m02")) Is Nothing) Then
                MyBase.Tables.Add(New m01_left_m02DataTable(ds.Tables("m01_left_m02")))
            End If
            If (Not (ds.Tables("m03_left_m04")) Is Nothing) Then
                MyBase.Tables.Add(New m03_left_m04DataTable(ds.Tables("m03_left_m04")))
            End If
            ' This key contains a space, unlike the underscore in the class and field names.
            ' Changing it to match them would stop the table from being found in the XML and in
            ' InitVars.
            If (Not (ds.Tables("m101_inner m102")) Is Nothing) Then
                MyBase.Tables.Add(New m101_inner_m102DataTable(ds.Tables("m101_inner m102")))
            End If
            If (Not (ds.Tables("m13_inner_m131")) Is Nothing) Then
                MyBase.Tables.Add(New m13_inner_m131DataTable(ds.Tables("m13_inner_m131")))
            End If
            If (Not (ds.Tables("msdataDel")) Is Nothing) Then
                MyBase.Tables.Add(New msdataDelDataTable(ds.Tables("msdataDel")))
            End If
            If (Not (ds.Tables("Union_m01_m03_m06")) Is Nothing) Then
                MyBase.Tables.Add(New Union_m01_m03_m06DataTable(ds.Tables("Union_m01_m03_m06")))
            End If
            If (Not (ds.Tables("scale_hed")) Is Nothing) Then
                MyBase.Tables.Add(New scale_hedDataTable(ds.Tables("scale_hed")))
            End If
            If (Not (ds.Tables("Scale_mani")) Is Nothing) Then
                MyBase.Tables.Add(New Scale_maniDataTable(ds.Tables("Scale_mani")))
            End If
            If (Not (ds.Tables("T_urihed")) Is Nothing) Then
                MyBase.Tables.Add(New T_urihedDataTable(ds.Tables("T_urihed")))
            End If
            If (Not (ds.Tables("m103")) Is Nothing) Then
                MyBase.Tables.Add(New m103DataTable(ds.Tables("m103")))
            End If
            If (Not (ds.Tables("msdataDelEx")) Is Nothing) Then
                MyBase.Tables.Add(New msdataDelExDataTable(ds.Tables("msdataDelEx")))
            End If
            If (Not (ds.Tables("msdata_inner_msdatadel")) Is Nothing) Then
                MyBase.Tables.Add(New msdata_inner_msdatadelDataTable(ds.Tables("msdata_inner_msdatadel")))
            End If
            If (Not (ds.Tables("msdata")) Is Nothing) Then
                MyBase.Tables.Add(New msdataDataTable(ds.Tables("msdata")))
            End If
            If (Not (ds.Tables("ti_edicode")) Is Nothing) Then
                MyBase.Tables.Add(New ti_edicodeDataTable(ds.Tables("ti_edicode")))
            End If
            If (Not (ds.Tables("dtNotice")) Is Nothing) Then
                MyBase.Tables.Add(New dtNoticeDataTable(ds.Tables("dtNotice")))
            End If
            If (Not (ds.Tables("dtAgre")) Is Nothing) Then
                MyBase.Tables.Add(New dtAgreDataTable(ds.Tables("dtAgre")))
            End If
            If (Not (ds.Tables("sy_yoyaku")) Is Nothing) Then
                MyBase.Tables.Add(New sy_yoyakuDataTable(ds.Tables("sy_yoyaku")))
            End If
            ' The stored name uses a hyphen, while the class and field start with an underscore
            ' and use one in its place. Both lookups here and in InitVars use the hyphenated
            ' string.
            If (Not (ds.Tables("dtR16-17")) Is Nothing) Then
                MyBase.Tables.Add(New _dtR16_17DataTable(ds.Tables("dtR16-17")))
            End If
            If (Not (ds.Tables("dtR18")) Is Nothing) Then
                MyBase.Tables.Add(New dtR18DataTable(ds.Tables("dtR18")))
            End If
            If (Not (ds.Tables("dtR02")) Is Nothing) Then
                MyBase.Tables.Add(New dtR02DataTable(ds.Tables("dtR02")))
            End If
            If (Not (ds.Tables("dtR19")) Is Nothing) Then
                MyBase.Tables.Add(New dtR19DataTable(ds.Tables("dtR19")))
            End If
            If (Not (ds.Tables("dtR04")) Is Nothing) Then
                MyBase.Tables.Add(New dtR04DataTable(ds.Tables("dtR04")))
            End If
            If (Not (ds.Tables("dtR13")) Is Nothing) Then
                MyBase.Tables.Add(New dtR13DataTable(ds.Tables("dtR13")))
            End If
            If (Not (ds.Tables("dtR05")) Is Nothing) Then
                MyBase.Tables.Add(New dtR05DataTable(ds.Tables("dtR05")))
            End If
            If (Not (ds.Tables("dtR06")) Is Nothing) Then
                MyBase.Tables.Add(New dtR06DataTable(ds.Tables("dtR06")))
            End If
            If (Not (ds.Tables("dtR08")) Is Nothing) Then
                MyBase.Tables.Add(New dtR08DataTable(ds.Tables("dtR08")))
            End If
            If (Not (ds.Tables("dtE01")) Is Nothing) Then
                MyBase.Tables.Add(New dtE01DataTable(ds.Tables("dtE01")))
            End If
            If (Not (ds.Tables("dtR32")) Is Nothing) Then
                MyBase.Tables.Add(New dtR32DataTable(ds.Tables("dtR32")))
            End If
            If (Not (ds.Tables("JwCsv")) Is Nothing) Then
                MyBase.Tables.Add(New JwCsvDataTable(ds.Tables("JwCsv")))
            End If
            ' The set-level settings are copied from the staged DataSet before merging. The
            ' rebuilt set then carries the stream's name, prefix, namespace, locale, case rule and
            ' constraint flag rather than the defaults from InitClass.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge moves the staged content into the typed tables, pairing them by table name.
            ' With preserveChanges False, incoming values take precedence. MissingSchemaAction.Add
            ' means a table or column present only in the stream is added instead of dropped, so
            ' an unknown table arrives as a plain DataTable with no typed field.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Called last, after both the table additions and the merge, so that each field is
            ' bound to the table that actually ended up in Tables.
            Me.InitVars
        Else
            ' Without an embedded schema, ReadXml reads into the tables already present. Data for
            ' a table name this set does not hold depends on ReadXml's own inference rules, not on
            ' anything here.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Writes this set's schema into a memory stream and reads it back as an XmlSchema object.
    ''' GetTypedDataSetSchema calls it to get the schema it compares and registers. Passing Nothing
    ''' as the encoding to XmlTextWriter lets it use its default encoding.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream =  New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The writer leaves the position at the end of the written schema. Without rewinding to 0,
        ' XmlSchema.Read would start at the end and find no content.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Shorthand that always refreshes both the fields and each table's own state.
    ''' ReadXmlSerializable and SchemaChanged call this form.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Reloads every cached table field from Tables by its stored name, in the same fixed order as
    ''' InitClass. With initTable True, each non-null table's own InitVars is also called. With
    ''' False, only the references are refreshed. The Nothing checks let this run after a read that
    ''' omitted some tables without raising an error.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' When no table has this name, the lookup returns Nothing and CType passes it through,
        ' leaving the field Nothing. When a table of that name exists but is a plain DataTable,
        ' for example one added by Merge, CType throws InvalidCastException.
        Me.tablem05_inner_m06 = CType(MyBase.Tables("m05_inner_m06"),m05_inner_m06DataTable)
        ' The flag is tested inside each block, so every field is still reassigned when it is
        ' False. Only the calls to the tables' own InitVars are skipped.
        If (initTable = true) Then
            If (Not (Me.tablem05_inner_m06) Is Nothing) Then
                Me.tablem05_inner_m06.InitVars
            End If
        End If
        Me.tablem01_left_m02 = CType(MyBase.Tables("m01_left_m02"),m01_left_m02DataTable)
        If (initTable = true) Then
            If (Not (Me.tablem01_left_m02) Is Nothing) Then
                Me.tablem01_left_m02.InitVars
            End If
        End If
        Me.tablem03_left_m04 = CType(MyBase.Tables("m03_left_m04"),m03_left_m04DataTable)
        If (initTable = true) Then
            If (Not (Me.tablem03_left_m04) Is Nothing) Then
                Me.tablem03_left_m04.InitVars
            End If
        End If
        Me.tablem101_inner_m102 = CType(MyBase.Tables("m101_inner m102"),m101_inner_m102DataTable)
        If (initTable = true) Then
            If (Not (Me.tablem101_inner_m102) Is Nothing) Then
                Me.tablem101_inner_m102.InitVars
            End If
        End If
        Me.tablem13_inner_m131 = CType(MyBase.Tables("m13_inner_m131"),m13_inner_m131DataTable)
        If (initTable = true) Then
            If (Not (Me.tablem13_inner_m131) Is Nothing) Then
                Me.tablem13_inner_m131.InitVars
            End If
        End If
        Me.tablemsdataDel = CType(MyBase.Tables("msdataDel"),msdataDelDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemsdataDel) Is Nothing) Then
                Me.tablemsdataDel.InitVars
            End If
        End If
        Me.tableUnion_m01_m03_m06 = CType(MyBase.Tables("Union_m01_m03_m06"),Union_m01_m03_m06DataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnion_m01_m03_m06) Is Nothing) Then
                Me.tableUnion_m01_m03_m06.InitVars
            End If
        End If
        Me.tablescale_hed = CType(MyBase.Tables("scale_hed"),scale_hedDataTable)
        If (initTable = true) Then
            If (Not (Me.tablescale_hed) Is Nothing) Then
                Me.tablescale_hed.InitVars
            End If
        End If
        Me.tableScale_mani = CType(MyBase.Tables("Scale_mani"),Scale_maniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableScale_mani) Is Nothing) Then
                Me.tableScale_mani.InitVars
            End If
        End If
        Me.tableT_urihed = CType(MyBase.Tables("T_urihed"),T_urihedDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_urihed) Is Nothing) Then
                Me.tableT_urihed.InitVars
            End If
        End If
        Me.tablem103 = CType(MyBase.Tables("m103"),m103DataTable)
        If (initTable = true) Then
            If (Not (Me.tablem103) Is Nothing) Then
                Me.tablem103.InitVars
            End If
        End If
        Me.tablemsdataDelEx = CType(MyBase.Tables("msdataDelEx"),msdataDelExDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemsdataDelEx) Is Nothing) Then
                Me.tablemsdataDelEx.InitVars
            End If
        End If
        Me.tablemsdata_inner_msdatadel = CType(MyBase.Tables("msdata_inner_msdatadel"),msdata_inner_msdatadelDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemsdata_inner_msdatadel) Is Nothing) Then
                Me.tablemsdata_inner_msdatadel.InitVars
            End If
        End If
        Me.tablemsdata = CType(MyBase.Tables("msdata"),msdataDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemsdata) Is Nothing) Then
                Me.tablemsdata.InitVars
            End If
        End If
        Me.tableti_edicode = CType(MyBase.Tables("ti_edicode"),ti_edicodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableti_edicode) Is Nothing) Then
                Me.tableti_edicode.InitVars
            End If
        End If
        Me.tabledtNotice = CType(MyBase.Tables("dtNotice"),dtNoticeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtNotice) Is Nothing) Then
                Me.tabledtNotice.InitVars
            End If
        End If
        Me.tabledtAgre = CType(MyBase.Tables("dtAgre"),dtAgreDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtAgre) Is Nothing) Then
                Me.tabledtAgre.InitVars
            End If
        End If
        Me.tablesy_yoyaku = CType(MyBase.Tables("sy_yoyaku"),sy_yoyakuDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesy_yoyaku) Is Nothing) Then
                Me.tablesy_yoyaku.InitVars
            End If
        End If
        ' The field starts with an underscore while the stored name uses a hyphen, so the two
        ' strings differ on purpose.
        Me._tabledtR16_17 = CType(MyBase.Tables("dtR16-17"),_dtR16_17DataTable)
        If (initTable = true) Then
            If (Not (Me._tabledtR16_17) Is Nothing) Then
                Me._tabledtR16_17.InitVars
            End If
        End If
        Me.tabledtR18 = CType(MyBase.Tables("dtR18"),dtR18DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtR18) Is Nothing) Then
                Me.tabledtR18.InitVars
            End If
        End If
        Me.tabledtR02 = CType(MyBase.Tables("dtR02"),dtR02DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtR02) Is Nothing) Then
                Me.tabledtR02.InitVars
            End If
        End If
        Me.tabledtR19 = CType(MyBase.Tables("dtR19"),dtR19DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtR19) Is Nothing) Then
                Me.tabledtR19.InitVars
            End If
        End If
        Me.tabledtR04 = CType(MyBase.Tables("dtR04"),dtR04DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtR04) Is Nothing) Then
                Me.tabledtR04.InitVars
            End If
        End If
        Me.tabledtR13 = CType(MyBase.Tables("dtR13"),dtR13DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtR13) Is Nothing) Then
                Me.tabledtR13.InitVars
            End If
        End If
        Me.tabledtR05 = CType(MyBase.Tables("dtR05"),dtR05DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtR05) Is Nothing) Then
                Me.tabledtR05.InitVars
            End If
        End If
        Me.tabledtR06 = CType(MyBase.Tables("dtR06"),dtR06DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtR06) Is Nothing) Then
                Me.tabledtR06.InitVars
            End If
        End If
        Me.tabledtR08 = CType(MyBase.Tables("dtR08"),dtR08DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtR08) Is Nothing) Then
                Me.tabledtR08.InitVars
            End If
        End If
        Me.tabledtE01 = CType(MyBase.Tables("dtE01"),dtE01DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtE01) Is Nothing) Then
                Me.tabledtE01.InitVars
            End If
        End If
        Me.tabledtR32 = CType(MyBase.Tables("dtR32"),dtR32DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtR32) Is Nothing) Then
                Me.tabledtR32.InitVars
            End If
        End If
        Me.tableJwCsv = CType(MyBase.Tables("JwCsv"),JwCsvDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJwCsv) Is Nothing) Then
                Me.tableJwCsv.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the DataSet's defaults and creates one typed table for each field. Each table is added
    ''' to Tables right after the field is assigned, so the field and the collection start out
    ''' pointing at the same object. The order here sets the table order in Tables and in the
    ''' written schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsSanpaiWEB"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsSanpaiWEB.xsd"
        ' Constraints are enforced from the start. IncludeSchema makes serialization embed the
        ' full schema, which is the mode ReadXmlSerializable checks for on the way back in.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each typed table is created with its parameterless constructor. Elsewhere in this file,
        ' ReadXmlSerializable instead builds tables from a DataTable read from XML.
        Me.tablem05_inner_m06 = New m05_inner_m06DataTable()
        MyBase.Tables.Add(Me.tablem05_inner_m06)
        Me.tablem01_left_m02 = New m01_left_m02DataTable()
        MyBase.Tables.Add(Me.tablem01_left_m02)
        Me.tablem03_left_m04 = New m03_left_m04DataTable()
        MyBase.Tables.Add(Me.tablem03_left_m04)
        Me.tablem101_inner_m102 = New m101_inner_m102DataTable()
        MyBase.Tables.Add(Me.tablem101_inner_m102)
        Me.tablem13_inner_m131 = New m13_inner_m131DataTable()
        MyBase.Tables.Add(Me.tablem13_inner_m131)
        Me.tablemsdataDel = New msdataDelDataTable()
        MyBase.Tables.Add(Me.tablemsdataDel)
        Me.tableUnion_m01_m03_m06 = New Union_m01_m03_m06DataTable()
        MyBase.Tables.Add(Me.tableUnion_m01_m03_m06)
        Me.tablescale_hed = New scale_hedDataTable()
        MyBase.Tables.Add(Me.tablescale_hed)
        Me.tableScale_mani = New Scale_maniDataTable()
        MyBase.Tables.Add(Me.tableScale_mani)
        Me.tableT_urihed = New T_urihedDataTable()
        MyBase.Tables.Add(Me.tableT_urihed)
        Me.tablem103 = New m103DataTable()
        MyBase.Tables.Add(Me.tablem103)
        Me.tablemsdataDelEx = New msdataDelExDataTable()
        MyBase.Tables.Add(Me.tablemsdataDelEx)
        Me.tablemsdata_inner_msdatadel = New msdata_inner_msdatadelDataTable()
        MyBase.Tables.Add(Me.tablemsdata_inner_msdatadel)
        Me.tablemsdata = New msdataDataTable()
        MyBase.Tables.Add(Me.tablemsdata)
        Me.tableti_edicode = New ti_edicodeDataTable()
        MyBase.Tables.Add(Me.tableti_edicode)
        Me.tabledtNotice = New dtNoticeDataTable()
        MyBase.Tables.Add(Me.tabledtNotice)
        Me.tabledtAgre = New dtAgreDataTable()
        MyBase.Tables.Add(Me.tabledtAgre)
        Me.tablesy_yoyaku = New sy_yoyakuDataTable()
        MyBase.Tables.Add(Me.tablesy_yoyaku)
        Me._tabledtR16_17 = New _dtR16_17DataTable()
        MyBase.Tables.Add(Me._tabledtR16_17)
        Me.tabledtR18 = New dtR18DataTable()
        MyBase.Tables.Add(Me.tabledtR18)
        Me.tabledtR02 = New dtR02DataTable()
        MyBase.Tables.Add(Me.tabledtR02)
        Me.tabledtR19 = New dtR19DataTable()
        MyBase.Tables.Add(Me.tabledtR19)
        Me.tabledtR04 = New dtR04DataTable()
        MyBase.Tables.Add(Me.tabledtR04)
        Me.tabledtR13 = New dtR13DataTable()
        MyBase.Tables.Add(Me.tabledtR13)
        Me.tabledtR05 = New dtR05DataTable()
        MyBase.Tables.Add(Me.tabledtR05)
        Me.tabledtR06 = New dtR06DataTable()
        MyBase.Tables.Add(Me.tabledtR06)
        Me.tabledtR08 = New dtR08DataTable()
        MyBase.Tables.Add(Me.tabledtR08)
        Me.tabledtE01 = New dtE01DataTable()
        MyBase.Tables.Add(Me.tabledtE01)
        Me.tabledtR32 = New dtR32DataTable()
        MyBase.Tables.Add(Me.tabledtR32)
        Me.tableJwCsv = New JwCsvDataTable()
        MyBase.Tables.Add(Me.tableJwCsv)
    End Sub
    
    ''' <summary>
    ''' ShouldSerialize plus a property name is the ComponentModel rule that tells designer
    ''' serialization whether to persist that property. Returning False here, and in each of the
    ''' following functions of the same form, keeps every table property out of designer code. The
    ''' table contents travel only through the DataSet's own XML.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem05_inner_m06() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem01_left_m02() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem03_left_m04() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem101_inner_m102() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem13_inner_m131() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializemsdataDel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUnion_m01_m03_m06() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializescale_hed() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeScale_mani() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_urihed() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem103() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializemsdataDelEx() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializemsdata_inner_msdatadel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializemsdata() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeti_edicode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtNotice() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtAgre() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializesy_yoyaku() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_dtR16_17() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtR18() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtR02() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtR19() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtR04() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtR13() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtR05() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtR06() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtR08() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtE01() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtR32() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeJwCsv() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Handles a change in a collection, but only reacts to removals. On a Remove, InitVars rebinds
    ''' every field, so a field whose table has left Tables becomes Nothing instead of keeping a
    ''' stale reference. Additions are ignored here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Gives schema-driven tools a complex type for this DataSet and makes sure its schema is in
    ''' the given set. The type is a sequence holding one wildcard element in the DataSet's
    ''' namespace. The full schema is added to xs unless a byte-identical copy is already registered
    ''' for the same target namespace, and the same type object is returned either way.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance is created only to read the namespace and schema that InitClass set up.
        ' It holds no data.
        Dim ds As dsSanpaiWEB = New dsSanpaiWEB()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The wildcard takes any element from the DataSet's namespace, so the actual table
        ' elements are described by the full schema rather than by this type.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' The comparison runs only when xs already holds a schema for this namespace. Otherwise
        ' the schema is added straight away below.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The new schema is written once to s1, and each registered schema is written to
                ' s2 in turn, so the two can be compared as raw bytes.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties s2 before each write, so bytes from a longer earlier
                    ' schema cannot be left at its end.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Streams of different lengths cannot be identical, so the byte loop only runs
                    ' when the lengths match.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Each test reads one byte from both streams. With two 100-byte streams
                        ' that are equal throughout, the loop stops with s1.Position at 100, which
                        ' equals the length, and the type is returned without adding anything. If
                        ' byte index 40 differs, that read has already moved s1 to 41, so the
                        ' check below fails and the next registered schema is tried.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The streams are closed whether the loop returns early or ends normally.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no registered schema for this namespace matched byte for byte, including
        ' when there was none. xs then holds this schema alongside any others with the same target
        ' namespace.
        xs.Add(dsSchema)
        Return type
    End Function
End Class
