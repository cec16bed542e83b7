Partial Public Class dsAspGrid
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("m01")) Is Nothing) Then
                MyBase.Tables.Add(New m01DataTable(ds.Tables("m01")))
            End If
            If (Not (ds.Tables("m02")) Is Nothing) Then
                MyBase.Tables.Add(New m02DataTable(ds.Tables("m02")))
            End If
            If (Not (ds.Tables("m03")) Is Nothing) Then
                MyBase.Tables.Add(New m03DataTable(ds.Tables("m03")))
            End If
            If (Not (ds.Tables("m04")) Is Nothing) Then
                MyBase.Tables.Add(New m04DataTable(ds.Tables("m04")))
            End If
            If (Not (ds.Tables("m05")) Is Nothing) Then
                MyBase.Tables.Add(New m05DataTable(ds.Tables("m05")))
            End If
            If (Not (ds.Tables("m06")) Is Nothing) Then
                MyBase.Tables.Add(New m06DataTable(ds.Tables("m06")))
            End If
            If (Not (ds.Tables("m03no")) Is Nothing) Then
                MyBase.Tables.Add(New m03noDataTable(ds.Tables("m03no")))
            End If
            If (Not (ds.Tables("m06no")) Is Nothing) Then
                MyBase.Tables.Add(New m06noDataTable(ds.Tables("m06no")))
            End If
            If (Not (ds.Tables("m10")) Is Nothing) Then
                MyBase.Tables.Add(New m10DataTable(ds.Tables("m10")))
            End If
            If (Not (ds.Tables("m102")) Is Nothing) Then
                MyBase.Tables.Add(New m102DataTable(ds.Tables("m102")))
            End If
            If (Not (ds.Tables("m11")) Is Nothing) Then
                MyBase.Tables.Add(New m11DataTable(ds.Tables("m11")))
            End If
            If (Not (ds.Tables("m12")) Is Nothing) Then
                MyBase.Tables.Add(New m12DataTable(ds.Tables("m12")))
            End If
            If (Not (ds.Tables("m13")) Is Nothing) Then
                MyBase.Tables.Add(New m13DataTable(ds.Tables("m13")))
            End If
            If (Not (ds.Tables("m131")) Is Nothing) Then
                MyBase.Tables.Add(New m131DataTable(ds.Tables("m131")))
            End If
            If (Not (ds.Tables("m14")) Is Nothing) Then
                MyBase.Tables.Add(New m14DataTable(ds.Tables("m14")))
            End If
            If (Not (ds.Tables("m17")) Is Nothing) Then
                MyBase.Tables.Add(New m17DataTable(ds.Tables("m17")))
            End If
            If (Not (ds.Tables("m19")) Is Nothing) Then
                MyBase.Tables.Add(New m19DataTable(ds.Tables("m19")))
            End If
            If (Not (ds.Tables("m101")) Is Nothing) Then
                MyBase.Tables.Add(New m101DataTable(ds.Tables("m101")))
            End If
            If (Not (ds.Tables("M_Carkind")) Is Nothing) Then
                MyBase.Tables.Add(New M_CarkindDataTable(ds.Tables("M_Carkind")))
            End If
            If (Not (ds.Tables("M_Person")) Is Nothing) Then
                MyBase.Tables.Add(New M_PersonDataTable(ds.Tables("M_Person")))
            End If
            If (Not (ds.Tables("M_Car")) Is Nothing) Then
                MyBase.Tables.Add(New M_CarDataTable(ds.Tables("M_Car")))
            End If
            If (Not (ds.Tables("Cn_kaisya")) Is Nothing) Then
                MyBase.Tables.Add(New Cn_kaisyaDataTable(ds.Tables("Cn_kaisya")))
            End If
            If (Not (ds.Tables("Bsec")) Is Nothing) Then
                MyBase.Tables.Add(New BsecDataTable(ds.Tables("Bsec")))
            End If
            If (Not (ds.Tables("Btanto")) Is Nothing) Then
                MyBase.Tables.Add(New BtantoDataTable(ds.Tables("Btanto")))
            End If
            If (Not (ds.Tables("WEB_INFO")) Is Nothing) Then
                MyBase.Tables.Add(New WEB_INFODataTable(ds.Tables("WEB_INFO")))
            End If
            If (Not (ds.Tables("COMP_DATA")) Is Nothing) Then
                MyBase.Tables.Add(New COMP_DATADataTable(ds.Tables("COMP_DATA")))
            End If
            If (Not (ds.Tables("m01tanto")) Is Nothing) Then
                MyBase.Tables.Add(New m01tantoDataTable(ds.Tables("m01tanto")))
            End If
            If (Not (ds.Tables("m05tanto")) Is Nothing) Then
                MyBase.Tables.Add(New m05tantoDataTable(ds.Tables("m05tanto")))
            End If
            If (Not (ds.Tables("msdata")) Is Nothing) Then
                MyBase.Tables.Add(New msdataDataTable(ds.Tables("msdata")))
            End If
            If (Not (ds.Tables("msdata_find")) Is Nothing) Then
                MyBase.Tables.Add(New msdata_findDataTable(ds.Tables("msdata_find")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablem01 = CType(MyBase.Tables("m01"),m01DataTable)
        If (initTable = true) Then
            If (Not (Me.tablem01) Is Nothing) Then
                Me.tablem01.InitVars
            End If
        End If
        Me.tablem02 = CType(MyBase.Tables("m02"),m02DataTable)
        If (initTable = true) Then
            If (Not (Me.tablem02) Is Nothing) Then
                Me.tablem02.InitVars
            End If
        End If
        Me.tablem03 = CType(MyBase.Tables("m03"),m03DataTable)
        If (initTable = true) Then
            If (Not (Me.tablem03) Is Nothing) Then
                Me.tablem03.InitVars
            End If
        End If
        Me.tablem04 = CType(MyBase.Tables("m04"),m04DataTable)
        If (initTable = true) Then
            If (Not (Me.tablem04) Is Nothing) Then
                Me.tablem04.InitVars
            End If
        End If
        Me.tablem05 = CType(MyBase.Tables("m05"),m05DataTable)
        If (initTable = true) Then
            If (Not (Me.tablem05) Is Nothing) Then
                Me.tablem05.InitVars
            End If
        End If
        Me.tablem06 = CType(MyBase.Tables("m06"),m06DataTable)
        If (initTable = true) Then
            If (Not (Me.tablem06) Is Nothing) Then
                Me.tablem06.InitVars
            End If
        End If
        Me.tablem03no = CType(MyBase.Tables("m03no"),m03noDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem03no) Is Nothing) Then
                Me.tablem03no.InitVars
            End If
        End If
        Me.tablem06no = CType(MyBase.Tables("m06no"),m06noDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem06no) Is Nothing) Then
                Me.tablem06no.InitVars
            End If
        End If
        Me.tablem10 = CType(MyBase.Tables("m10"),m10DataTable)
        If (initTable = true) Then
            If (Not (Me.tablem10) Is Nothing) Then
                Me.tablem10.InitVars
            End If
        End If
        Me.tablem102 = CType(MyBase.Tables("m102"),m102DataTable)
        If (initTable = true) Then
            If (Not (Me.tablem102) Is Nothing) Then
                Me.tablem102.InitVars
            End If
        End If
        Me.tablem11 = CType(MyBase.Tables("m11"),m11DataTable)
        If (initTable = true) Then
            If (Not (Me.tablem11) Is Nothing) Then
                Me.tablem11.InitVars
            End If
        End If
        Me.tablem12 = CType(MyBase.Tables("m12"),m12DataTable)
        If (initTable = true) Then
            If (Not (Me.tablem12) Is Nothing) Then
                Me.tablem12.InitVars
            End If
        End If
        Me.tablem13 = CType(MyBase.Tables("m13"),m13DataTable)
        If (initTable = true) Then
            If (Not (Me.tablem13) Is Nothing) Then
                Me.tablem13.InitVars
            End If
        End If
        Me.tablem131 = CType(MyBase.Tables("m131"),m131DataTable)
        If (initTable = true) Then
            If (Not (Me.tablem131) Is Nothing) Then
                Me.tablem131.InitVars
            End If
        End If
        Me.tablem14 = CType(MyBase.Tables("m14"),m14DataTable)
        If (initTable = true) Then
            If (Not (Me.tablem14) Is Nothing) Then
                Me.tablem14.InitVars
            End If
        End If
        Me.tablem17 = CType(MyBase.Tables("m17"),m17DataTable)
        If (initTable = true) Then
            If (Not (Me.tablem17) Is Nothing) Then
                Me.tablem17.InitVars
            End If
        End If
        Me.tablem19 = CType(MyBase.Tables("m19"),m19DataTable)
        If (initTable = true) Then
            If (Not (Me.tablem19) Is Nothing) Then
                Me.tablem19.InitVars
            End If
        End If
        Me.tablem101 = CType(MyBase.Tables("m101"),m101DataTable)
        If (initTable = true) Then
            If (Not (Me.tablem101) Is Nothing) Then
                Me.tablem101.InitVars
            End If
        End If
        Me.tableM_Carkind = CType(MyBase.Tables("M_Carkind"),M_CarkindDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_Carkind) Is Nothing) Then
                Me.tableM_Carkind.InitVars
            End If
        End If
        Me.tableM_Person = CType(MyBase.Tables("M_Person"),M_PersonDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_Person) Is Nothing) Then
                Me.tableM_Person.InitVars
            End If
        End If
        Me.tableM_Car = CType(MyBase.Tables("M_Car"),M_CarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_Car) Is Nothing) Then
                Me.tableM_Car.InitVars
            End If
        End If
        Me.tableCn_kaisya = CType(MyBase.Tables("Cn_kaisya"),Cn_kaisyaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCn_kaisya) Is Nothing) Then
                Me.tableCn_kaisya.InitVars
            End If
        End If
        Me.tableBsec = CType(MyBase.Tables("Bsec"),BsecDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBsec) Is Nothing) Then
                Me.tableBsec.InitVars
            End If
        End If
        Me.tableBtanto = CType(MyBase.Tables("Btanto"),BtantoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBtanto) Is Nothing) Then
                Me.tableBtanto.InitVars
            End If
        End If
        Me.tableWEB_INFO = CType(MyBase.Tables("WEB_INFO"),WEB_INFODataTable)
        If (initTable = true) Then
            If (Not (Me.tableWEB_INFO) Is Nothing) Then
                Me.tableWEB_INFO.InitVars
            End If
        End If
        Me.tableCOMP_DATA = CType(MyBase.Tables("COMP_DATA"),COMP_DATADataTable)
        If (initTable = true) Then
            If (Not (Me.tableCOMP_DATA) Is Nothing) Then
                Me.tableCOMP_DATA.InitVars
            End If
        End If
        Me.tablem01tanto = CType(MyBase.Tables("m01tanto"),m01tantoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem01tanto) Is Nothing) Then
                Me.tablem01tanto.InitVars
            End If
        End If
        Me.tablem05tanto = CType(MyBase.Tables("m05tanto"),m05tantoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablem05tanto) Is Nothing) Then
                Me.tablem05tanto.InitVars
            End If
        End If
        Me.tablemsdata = CType(MyBase.Tables("msdata"),msdataDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemsdata) Is Nothing) Then
                Me.tablemsdata.InitVars
            End If
        End If
        Me.tablemsdata_find = CType(MyBase.Tables("msdata_find"),msdata_findDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemsdata_find) Is Nothing) Then
                Me.tablemsdata_find.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsAspGrid"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsAspGrid.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablem01 = New m01DataTable()
        MyBase.Tables.Add(Me.tablem01)
        Me.tablem02 = New m02DataTable()
        MyBase.Tables.Add(Me.tablem02)
        Me.tablem03 = New m03DataTable()
        MyBase.Tables.Add(Me.tablem03)
        Me.tablem04 = New m04DataTable()
        MyBase.Tables.Add(Me.tablem04)
        Me.tablem05 = New m05DataTable()
        MyBase.Tables.Add(Me.tablem05)
        Me.tablem06 = New m06DataTable()
        MyBase.Tables.Add(Me.tablem06)
        Me.tablem03no = New m03noDataTable()
        MyBase.Tables.Add(Me.tablem03no)
        Me.tablem06no = New m06noDataTable()
        MyBase.Tables.Add(Me.tablem06no)
        Me.tablem10 = New m10DataTable()
        MyBase.Tables.Add(Me.tablem10)
        Me.tablem102 = New m102DataTable()
        MyBase.Tables.Add(Me.tablem102)
        Me.tablem11 = New m11DataTable()
        MyBase.Tables.Add(Me.tablem11)
        Me.tablem12 = New m12DataTable()
        MyBase.Tables.Add(Me.tablem12)
        Me.tablem13 = New m13DataTable()
        MyBase.Tables.Add(Me.tablem13)
        Me.tablem131 = New m131DataTable()
        MyBase.Tables.Add(Me.tablem131)
        Me.tablem14 = New m14DataTable()
        MyBase.Tables.Add(Me.tablem14)
        Me.tablem17 = New m17DataTable()
        MyBase.Tables.Add(Me.tablem17)
        Me.tablem19 = New m19DataTable()
        MyBase.Tables.Add(Me.tablem19)
        Me.tablem101 = New m101DataTable()
        MyBase.Tables.Add(Me.tablem101)
        Me.tableM_Carkind = New M_CarkindDataTable()
        MyBase.Tables.Add(Me.tableM_Carkind)
        Me.tableM_Person = New M_PersonDataTable()
        MyBase.Tables.Add(Me.tableM_Person)
        Me.tableM_Car = New M_CarDataTable()
        MyBase.Tables.Add(Me.tableM_Car)
        Me.tableCn_kaisya = New Cn_kaisyaDataTable()
        MyBase.Tables.Add(Me.tableCn_kaisya)
        Me.tableBsec = New BsecDataTable()
        MyBase.Tables.Add(Me.tableBsec)
        Me.tableBtanto = New BtantoDataTable()
        MyBase.Tables.Add(Me.tableBtanto)
        Me.tableWEB_INFO = New WEB_INFODataTable()
        MyBase.Tables.Add(Me.tableWEB_INFO)
        Me.tableCOMP_DATA = New COMP_DATADataTable()
        MyBase.Tables.Add(Me.tableCOMP_DATA)
        Me.tablem01tanto = New m01tantoDataTable()
        MyBase.Tables.Add(Me.tablem01tanto)
        Me.tablem05tanto = New m05tantoDataTable()
        MyBase.Tables.Add(Me.tablem05tanto)
        Me.tablemsdata = New msdataDataTable()
        MyBase.Tables.Add(Me.tablemsdata)
        Me.tablemsdata_find = New msdata_findDataTable()
        MyBase.Tables.Add(Me.tablemsdata_find)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem01() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem02() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem03() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem04() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem05() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem06() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem03no() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem06no() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem10() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem102() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem11() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem12() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem13() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem131() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem14() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem17() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem19() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem101() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_Carkind() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_Person() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_Car() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCn_kaisya() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBsec() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBtanto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeWEB_INFO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCOMP_DATA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem01tanto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializem05tanto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializemsdata() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializemsdata_find() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsAspGrid = New dsAspGrid()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class m01DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnコード As Global.System.Data.DataColumn
        
        Private columnフリガナ As Global.System.Data.DataColumn
        
        Private column名称 As Global.System.Data.DataColumn
        
        Private column郵便番号 As Global.System.Data.DataColumn
        
        Private column住所１ As Global.System.Data.DataColumn
        
        Private column住所２ As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "m01"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnコード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property フリガナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnフリガナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 郵便番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column郵便番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 住所１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住所１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 住所２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住所２
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event m01RowChanging As m01RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event m01RowChanged As m01RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event m01RowDeleting As m01RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event m01RowDeleted As m01RowChangeEventHandler
        
    End Class
    
End Class
