Option Strict Off
Option Explicit On

Partial Public Class dsSanpaiWEB
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JwCsvDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JwCsvRowChanged As JwCsvRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JwCsvRowDeleting As JwCsvRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JwCsvRowDeleted As JwCsvRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddJwCsvRow(ByVal row As JwCsvRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddJwCsvRow( _
                    ByVal Number1 As String,  _
                    ByVal Number2 As String,  _
                    ByVal Number3 As String,  _
                    ByVal Mdate As String,  _
                    ByVal Jno As String,  _
                    ByVal Mtanto As String,  _
                    ByVal Utanto As String,  _
                    ByVal EdiKind As String,  _
                    ByVal EdiName As String,  _
                    ByVal Quant As String,  _
                    ByVal EdiUn As String,  _
                    ByVal EdiFg As String,  _
                    ByVal FgQuant As String,  _
                    ByVal Trader As String,  _
                    ByVal EdiYb1 As String,  _
                    ByVal EdiYb2 As String,  _
                    ByVal EdiYb3 As String,  _
                    ByVal EdiYb4 As String,  _
                    ByVal EdiYb5 As String,  _
                    ByVal EdiYb6 As String,  _
                    ByVal Tcode1 As String,  _
                    ByVal TRcode1 As String,  _
                    ByVal TUcode1 As String,  _
                    ByVal TSnumber1 As String,  _
                    ByVal Ttanto1 As String,  _
                    ByVal TtoEdi1 As String,  _
                    ByVal TtoJno1 As String,  _
                    ByVal Tcode2 As String,  _
                    ByVal TRcode2 As String,  _
                    ByVal TUcode2 As String,  _
                    ByVal TSnumber2 As String,  _
                    ByVal Ttanto2 As String,  _
                    ByVal TtoEdi2 As String,  _
                    ByVal TtoJno2 As String,  _
                    ByVal Tcode3 As String,  _
                    ByVal TRcode3 As String,  _
                    ByVal TUcode3 As String,  _
                    ByVal TSnumber3 As String,  _
                    ByVal Ttanto3 As String,  _
                    ByVal TtoEdi3 As String,  _
                    ByVal TtoJno3 As String,  _
                    ByVal Tcode4 As String,  _
                    ByVal TRcode4 As String,  _
                    ByVal TUcode4 As String,  _
                    ByVal TSnumber4 As String,  _
                    ByVal Ttanto4 As String,  _
                    ByVal TtoEdi4 As String,  _
                    ByVal TtoJno4 As String,  _
                    ByVal Tcode5 As String,  _
                    ByVal TRcode5 As String,  _
                    ByVal TUcode5 As String,  _
                    ByVal TSnumber5 As String,  _
                    ByVal Ttanto5 As String,  _
                    ByVal TtoEdi5 As String,  _
                    ByVal TtoJno5 As String,  _
                    ByVal Sedi As String,  _
                    ByVal SRedi As String,  _
                    ByVal SJno As String,  _
                    ByVal EdiSh As String,  _
                    ByVal Lastdis As String,  _
                    ByVal SJcode1 As String,  _
                    ByVal SJcode2 As String,  _
                    ByVal SJcode3 As String,  _
                    ByVal SJcode4 As String,  _
                    ByVal SJcode5 As String,  _
                    ByVal SJcode6 As String,  _
                    ByVal SJcode7 As String,  _
                    ByVal SJcode8 As String,  _
                    ByVal SJcode9 As String,  _
                    ByVal SJcode10 As String,  _
                    ByVal Comment1 As String,  _
                    ByVal Comment2 As String,  _
                    ByVal Comment3 As String,  _
                    ByVal Comment4 As String,  _
                    ByVal Comment5 As String) As JwCsvRow
            Dim rowJwCsvRow As JwCsvRow = CType(Me.NewRow,JwCsvRow)
            Dim columnValuesArray() As Object = New Object() {Number1, Number2, Number3, Mdate, Jno, Mtanto, Utanto, EdiKind, EdiName, Quant, EdiUn, EdiFg, FgQuant, Trader, EdiYb1, EdiYb2, EdiYb3, EdiYb4, EdiYb5, EdiYb6, Tcode1, TRcode1, TUcode1, TSnumber1, Ttanto1, TtoEdi1, TtoJno1, Tcode2, TRcode2, TUcode2, TSnumber2, Ttanto2, TtoEdi2, TtoJno2, Tcode3, TRcode3, TUcode3, TSnumber3, Ttanto3, TtoEdi3, TtoJno3, Tcode4, TRcode4, TUcode4, TSnumber4, Ttanto4, TtoEdi4, TtoJno4, Tcode5, TRcode5, TUcode5, TSnumber5, Ttanto5, TtoEdi5, TtoJno5, Sedi, SRedi, SJno, EdiSh, Lastdis, SJcode1, SJcode2, SJcode3, SJcode4, SJcode5, SJcode6, SJcode7, SJcode8, SJcode9, SJcode10, Comment1, Comment2, Comment3, Comment4, Comment5}
            rowJwCsvRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJwCsvRow)
            Return rowJwCsvRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As JwCsvDataTable = CType(MyBase.Clone,JwCsvDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JwCsvDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNumber1 = MyBase.Columns("Number1")
            Me.columnNumber2 = MyBase.Columns("Number2")
            Me.columnNumber3 = MyBase.Columns("Number3")
            Me.columnMdate = MyBase.Columns("Mdate")
            Me.columnJno = MyBase.Columns("Jno")
            Me.columnMtanto = MyBase.Columns("Mtanto")
            Me.columnUtanto = MyBase.Columns("Utanto")
            Me.columnEdiKind = MyBase.Columns("EdiKind")
            Me.columnEdiName = MyBase.Columns("EdiName")
            Me.columnQuant = MyBase.Columns("Quant")
            Me.columnEdiUn = MyBase.Columns("EdiUn")
            Me.columnEdiFg = MyBase.Columns("EdiFg")
            Me.columnFgQuant = MyBase.Columns("FgQuant")
            Me.columnTrader = MyBase.Columns("Trader")
            Me.columnEdiYb1 = MyBase.Columns("EdiYb1")
            Me.columnEdiYb2 = MyBase.Columns("EdiYb2")
            Me.columnEdiYb3 = MyBase.Columns("EdiYb3")
            Me.columnEdiYb4 = MyBase.Columns("EdiYb4")
            Me.columnEdiYb5 = MyBase.Columns("EdiYb5")
            Me.columnEdiYb6 = MyBase.Columns("EdiYb6")
            Me.columnTcode1 = MyBase.Columns("Tcode1")
            Me.columnTRcode1 = MyBase.Columns("TRcode1")
            Me.columnTUcode1 = MyBase.Columns("TUcode1")
            Me.columnTSnumber1 = MyBase.Columns("TSnumber1")
            Me.columnTtanto1 = MyBase.Columns("Ttanto1")
            Me.columnTtoEdi1 = MyBase.Columns("TtoEdi1")
            Me.columnTtoJno1 = MyBase.Columns("TtoJno1")
            Me.columnTcode2 = MyBase.Columns("Tcode2")
            Me.columnTRcode2 = MyBase.Columns("TRcode2")
            Me.columnTUcode2 = MyBase.Columns("TUcode2")
            Me.columnTSnumber2 = MyBase.Columns("TSnumber2")
            Me.columnTtanto2 = MyBase.Columns("Ttanto2")
            Me.columnTtoEdi2 = MyBase.Columns("TtoEdi2")
            Me.columnTtoJno2 = MyBase.Columns("TtoJno2")
            Me.columnTcode3 = MyBase.Columns("Tcode3")
            Me.columnTRcode3 = MyBase.Columns("TRcode3")
            Me.columnTUcode3 = MyBase.Columns("TUcode3")
            Me.columnTSnumber3 = MyBase.Columns("TSnumber3")
            Me.columnTtanto3 = MyBase.Columns("Ttanto3")
            Me.columnTtoEdi3 = MyBase.Columns("TtoEdi3")
            Me.columnTtoJno3 = MyBase.Columns("TtoJno3")
            Me.columnTcode4 = MyBase.Columns("Tcode4")
            Me.columnTRcode4 = MyBase.Columns("TRcode4")
            Me.columnTUcode4 = MyBase.Columns("TUcode4")
            Me.columnTSnumber4 = MyBase.Columns("TSnumber4")
            Me.columnTtanto4 = MyBase.Columns("Ttanto4")
            Me.columnTtoEdi4 = MyBase.Columns("TtoEdi4")
            Me.columnTtoJno4 = MyBase.Columns("TtoJno4")
            Me.columnTcode5 = MyBase.Columns("Tcode5")
            Me.columnTRcode5 = MyBase.Columns("TRcode5")
            Me.columnTUcode5 = MyBase.Columns("TUcode5")
            Me.columnTSnumber5 = MyBase.Columns("TSnumber5")
            Me.columnTtanto5 = MyBase.Columns("Ttanto5")
            Me.columnTtoEdi5 = MyBase.Columns("TtoEdi5")
            Me.columnTtoJno5 = MyBase.Columns("TtoJno5")
            Me.columnSedi = MyBase.Columns("Sedi")
            Me.columnSRedi = MyBase.Columns("SRedi")
            Me.columnSJno = MyBase.Columns("SJno")
            Me.columnEdiSh = MyBase.Columns("EdiSh")
            Me.columnLastdis = MyBase.Columns("Lastdis")
            Me.columnSJcode1 = MyBase.Columns("SJcode1")
            Me.columnSJcode2 = MyBase.Columns("SJcode2")
            Me.columnSJcode3 = MyBase.Columns("SJcode3")
            Me.columnSJcode4 = MyBase.Columns("SJcode4")
            Me.columnSJcode5 = MyBase.Columns("SJcode5")
            Me.columnSJcode6 = MyBase.Columns("SJcode6")
            Me.columnSJcode7 = MyBase.Columns("SJcode7")
            Me.columnSJcode8 = MyBase.Columns("SJcode8")
            Me.columnSJcode9 = MyBase.Columns("SJcode9")
            Me.columnSJcode10 = MyBase.Columns("SJcode10")
            Me.columnComment1 = MyBase.Columns("Comment1")
            Me.columnComment2 = MyBase.Columns("Comment2")
            Me.columnComment3 = MyBase.Columns("Comment3")
            Me.columnComment4 = MyBase.Columns("Comment4")
            Me.columnComment5 = MyBase.Columns("Comment5")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNumber1 = New Global.System.Data.DataColumn("Number1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber1)
            Me.columnNumber2 = New Global.System.Data.DataColumn("Number2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber2)
            Me.columnNumber3 = New Global.System.Data.DataColumn("Number3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber3)
            Me.columnMdate = New Global.System.Data.DataColumn("Mdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMdate)
            Me.columnJno = New Global.System.Data.DataColumn("Jno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJno)
            Me.columnMtanto = New Global.System.Data.DataColumn("Mtanto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMtanto)
            Me.columnUtanto = New Global.System.Data.DataColumn("Utanto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtanto)
            Me.columnEdiKind = New Global.System.Data.DataColumn("EdiKind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdiKind)
            Me.columnEdiName = New Global.System.Data.DataColumn("EdiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdiName)
            Me.columnQuant = New Global.System.Data.DataColumn("Quant", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuant)
            Me.columnEdiUn = New Global.System.Data.DataColumn("EdiUn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdiUn)
            Me.columnEdiFg = New Global.System.Data.DataColumn("EdiFg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdiFg)
            Me.columnFgQuant = New Global.System.Data.DataColumn("FgQuant", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFgQuant)
            Me.columnTrader = New Global.System.Data.DataColumn("Trader", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrader)
            Me.columnEdiYb1 = New Global.System.Data.DataColumn("EdiYb1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdiYb1)
            Me.columnEdiYb2 = New Global.System.Data.DataColumn("EdiYb2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdiYb2)
            Me.columnEdiYb3 = New Global.System.Data.DataColumn("EdiYb3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdiYb3)
            Me.columnEdiYb4 = New Global.System.Data.DataColumn("EdiYb4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdiYb4)
            Me.columnEdiYb5 = New Global.System.Data.DataColumn("EdiYb5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdiYb5)
            Me.columnEdiYb6 = New Global.System.Data.DataColumn("EdiYb6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdiYb6)
            Me.columnTcode1 = New Global.System.Data.DataColumn("Tcode1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTcode1)
            Me.columnTRcode1 = New Global.System.Data.DataColumn("TRcode1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRcode1)
            Me.columnTUcode1 = New Global.System.Data.DataColumn("TUcode1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTUcode1)
            Me.columnTSnumber1 = New Global.System.Data.DataColumn("TSnumber1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSnumber1)
            Me.columnTtanto1 = New Global.System.Data.DataColumn("Ttanto1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTtanto1)
            Me.columnTtoEdi1 = New Global.System.Data.DataColumn("TtoEdi1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTtoEdi1)
            Me.columnTtoJno1 = New Global.System.Data.DataColumn("TtoJno1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTtoJno1)
            Me.columnTcode2 = New Global.System.Data.DataColumn("Tcode2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTcode2)
            Me.columnTRcode2 = New Global.System.Data.DataColumn("TRcode2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRcode2)
            Me.columnTUcode2 = New Global.System.Data.DataColumn("TUcode2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTUcode2)
            Me.columnTSnumber2 = New Global.System.Data.DataColumn("TSnumber2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSnumber2)
            Me.columnTtanto2 = New Global.System.Data.DataColumn("Ttanto2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTtanto2)
            Me.columnTtoEdi2 = New Global.System.Data.DataColumn("TtoEdi2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTtoEdi2)
            Me.columnTtoJno2 = New Global.System.Data.DataColumn("TtoJno2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTtoJno2)
            Me.columnTcode3 = New Global.System.Data.DataColumn("Tcode3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTcode3)
            Me.columnTRcode3 = New Global.System.Data.DataColumn("TRcode3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRcode3)
            Me.columnTUcode3 = New Global.System.Data.DataColumn("TUcode3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTUcode3)
            Me.columnTSnumber3 = New Global.System.Data.DataColumn("TSnumber3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSnumber3)
            Me.columnTtanto3 = New Global.System.Data.DataColumn("Ttanto3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTtanto3)
            Me.columnTtoEdi3 = New Global.System.Data.DataColumn("TtoEdi3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTtoEdi3)
            Me.columnTtoJno3 = New Global.System.Data.DataColumn("TtoJno3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTtoJno3)
            Me.columnTcode4 = New Global.System.Data.DataColumn("Tcode4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTcode4)
            Me.columnTRcode4 = New Global.System.Data.DataColumn("TRcode4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRcode4)
            Me.columnTUcode4 = New Global.System.Data.DataColumn("TUcode4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTUcode4)
            Me.columnTSnumber4 = New Global.System.Data.DataColumn("TSnumber4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSnumber4)
            Me.columnTtanto4 = New Global.System.Data.DataColumn("Ttanto4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTtanto4)
            Me.columnTtoEdi4 = New Global.System.Data.DataColumn("TtoEdi4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTtoEdi4)
            Me.columnTtoJno4 = New Global.System.Data.DataColumn("TtoJno4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTtoJno4)
            Me.columnTcode5 = New Global.System.Data.DataColumn("Tcode5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTcode5)
            Me.columnTRcode5 = New Global.System.Data.DataColumn("TRcode5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRcode5)
            Me.columnTUcode5 = New Global.System.Data.DataColumn("TUcode5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTUcode5)
            Me.columnTSnumber5 = New Global.System.Data.DataColumn("TSnumber5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSnumber5)
            Me.columnTtanto5 = New Global.System.Data.DataColumn("Ttanto5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTtanto5)
            Me.columnTtoEdi5 = New Global.System.Data.DataColumn("TtoEdi5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTtoEdi5)
            Me.columnTtoJno5 = New Global.System.Data.DataColumn("TtoJno5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTtoJno5)
            Me.columnSedi = New Global.System.Data.DataColumn("Sedi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSedi)
            Me.columnSRedi = New Global.System.Data.DataColumn("SRedi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRedi)
            Me.columnSJno = New Global.System.Data.DataColumn("SJno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSJno)
            Me.columnEdiSh = New Global.System.Data.DataColumn("EdiSh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdiSh)
            Me.columnLastdis = New Global.System.Data.DataColumn("Lastdis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastdis)
            Me.columnSJcode1 = New Global.System.Data.DataColumn("SJcode1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSJcode1)
            Me.columnSJcode2 = New Global.System.Data.DataColumn("SJcode2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSJcode2)
            Me.columnSJcode3 = New Global.System.Data.DataColumn("SJcode3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSJcode3)
            Me.columnSJcode4 = New Global.System.Data.DataColumn("SJcode4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSJcode4)
            Me.columnSJcode5 = New Global.System.Data.DataColumn("SJcode5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSJcode5)
            Me.columnSJcode6 = New Global.System.Data.DataColumn("SJcode6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSJcode6)
            Me.columnSJcode7 = New Global.System.Data.DataColumn("SJcode7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSJcode7)
            Me.columnSJcode8 = New Global.System.Data.DataColumn("SJcode8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSJcode8)
            Me.columnSJcode9 = New Global.System.Data.DataColumn("SJcode9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSJcode9)
            Me.columnSJcode10 = New Global.System.Data.DataColumn("SJcode10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSJcode10)
            Me.columnComment1 = New Global.System.Data.DataColumn("Comment1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComment1)
            Me.columnComment2 = New Global.System.Data.DataColumn("Comment2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComment2)
            Me.columnComment3 = New Global.System.Data.DataColumn("Comment3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComment3)
            Me.columnComment4 = New Global.System.Data.DataColumn("Comment4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComment4)
            Me.columnComment5 = New Global.System.Data.DataColumn("Comment5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComment5)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewJwCsvRow() As JwCsvRow
            Return CType(Me.NewRow,JwCsvRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JwCsvRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JwCsvRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.JwCsvRowChangedEvent) Is Nothing) Then
                RaiseEvent JwCsvRowChanged(Me, New JwCsvRowChangeEvent(CType(e.Row,JwCsvRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.JwCsvRowChangingEvent) Is Nothing) Then
                RaiseEvent JwCsvRowChanging(Me, New JwCsvRowChangeEvent(CType(e.Row,JwCsvRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.JwCsvRowDeletedEvent) Is Nothing) Then
                RaiseEvent JwCsvRowDeleted(Me, New JwCsvRowChangeEvent(CType(e.Row,JwCsvRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.JwCsvRowDeletingEvent) Is Nothing) Then
                RaiseEvent JwCsvRowDeleting(Me, New JwCsvRowChangeEvent(CType(e.Row,JwCsvRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveJwCsvRow(ByVal row As JwCsvRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
