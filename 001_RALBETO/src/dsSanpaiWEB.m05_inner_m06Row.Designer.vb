Partial Public Class dsSanpaiWEB
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JwCsvDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSanpaiWEB = New dsSanpaiWEB()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "JwCsvDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class m05_inner_m06Row
        Inherits Global.System.Data.DataRow
        
        Private tablem05_inner_m06 As m05_inner_m06DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablem05_inner_m06 = CType(Me.Table,m05_inner_m06DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_code() As Integer
            Get
                Return CType(Me(Me.tablem05_inner_m06.s_codeColumn),Integer)
            End Get
            Set
                Me(Me.tablem05_inner_m06.s_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kana() As String
            Get
                Try 
                    Return CType(Me(Me.tablem05_inner_m06.kanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm05_inner_m06' にある列 'kana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem05_inner_m06.kanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tablem05_inner_m06.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm05_inner_m06' にある列 'name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem05_inner_m06.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property y_no() As String
            Get
                Try 
                    Return CType(Me(Me.tablem05_inner_m06.y_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm05_inner_m06' にある列 'y_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem05_inner_m06.y_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property adr1() As String
            Get
                Try 
                    Return CType(Me(Me.tablem05_inner_m06.adr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm05_inner_m06' にある列 'adr1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem05_inner_m06.adr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property adr2() As String
            Get
                Try 
                    Return CType(Me(Me.tablem05_inner_m06.adr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm05_inner_m06' にある列 'adr2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem05_inner_m06.adr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tel() As String
            Get
                Try 
                    Return CType(Me(Me.tablem05_inner_m06.telColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm05_inner_m06' にある列 'tel' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem05_inner_m06.telColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fax() As String
            Get
                Try 
                    Return CType(Me(Me.tablem05_inner_m06.faxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm05_inner_m06' にある列 'fax' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem05_inner_m06.faxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property usename_code1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablem05_inner_m06.usename_code1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm05_inner_m06' にある列 'usename_code1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem05_inner_m06.usename_code1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property usename_code2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablem05_inner_m06.usename_code2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm05_inner_m06' にある列 'usename_code2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem05_inner_m06.usename_code2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property usename_code3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablem05_inner_m06.usename_code3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm05_inner_m06' にある列 'usename_code3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem05_inner_m06.usename_code3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablem05_inner_m06.area_codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm05_inner_m06' にある列 'area_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem05_inner_m06.area_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property emani_code() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablem05_inner_m06.emani_codeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm05_inner_m06' にある列 'emani_code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem05_inner_m06.emani_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property hyouji_kbn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablem05_inner_m06.hyouji_kbnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm05_inner_m06' にある列 'hyouji_kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem05_inner_m06.hyouji_kbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DM_prn() As Short
            Get
                Try 
                    Return CType(Me(Me.tablem05_inner_m06.DM_prnColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm05_inner_m06' にある列 'DM_prn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem05_inner_m06.DM_prnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property money() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablem05_inner_m06.moneyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm05_inner_m06' にある列 'money' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem05_inner_m06.moneyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property money1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablem05_inner_m06.money1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm05_inner_m06' にある列 'money1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem05_inner_m06.money1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property money2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablem05_inner_m06.money2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm05_inner_m06' にある列 'money2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem05_inner_m06.money2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property money3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablem05_inner_m06.money3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm05_inner_m06' にある列 'money3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem05_inner_m06.money3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property spare1() As String
            Get
                Try 
                    Return CType(Me(Me.tablem05_inner_m06.spare1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm05_inner_m06' にある列 'spare1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem05_inner_m06.spare1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property spare2() As String
            Get
                Try 
                    Return CType(Me(Me.tablem05_inner_m06.spare2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm05_inner_m06' にある列 'spare2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem05_inner_m06.spare2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property spare3() As String
            Get
                Try 
                    Return CType(Me(Me.tablem05_inner_m06.spare3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm05_inner_m06' にある列 'spare3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem05_inner_m06.spare3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property learn_cnt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablem05_inner_m06.learn_cntColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm05_inner_m06' にある列 'learn_cnt' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem05_inner_m06.learn_cntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property u_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablem05_inner_m06.u_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm05_inner_m06' にある列 'u_date' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem05_inner_m06.u_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property u_tanto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablem05_inner_m06.u_tantoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm05_inner_m06' にある列 'u_tanto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem05_inner_m06.u_tantoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RALBETO_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablem05_inner_m06.RALBETO_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm05_inner_m06' にある列 'RALBETO_ID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem05_inner_m06.RALBETO_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EDI_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablem05_inner_m06.EDI_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm05_inner_m06' にある列 'EDI_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem05_inner_m06.EDI_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EDI_MAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tablem05_inner_m06.EDI_MAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm05_inner_m06' にある列 'EDI_MAIL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem05_inner_m06.EDI_MAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WEB_KBN() As Short
            Get
                Try 
                    Return CType(Me(Me.tablem05_inner_m06.WEB_KBNColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm05_inner_m06' にある列 'WEB_KBN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem05_inner_m06.WEB_KBNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property j_code() As Integer
            Get
                Return CType(Me(Me.tablem05_inner_m06.j_codeColumn),Integer)
            End Get
            Set
                Me(Me.tablem05_inner_m06.j_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property co_code1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablem05_inner_m06.co_code1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm05_inner_m06' にある列 'co_code1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem05_inner_m06.co_code1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sh_code1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablem05_inner_m06.sh_code1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm05_inner_m06' にある列 'sh_code1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem05_inner_m06.sh_code1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property syori_noryoku() As String
            Get
                Try 
                    Return CType(Me(Me.tablem05_inner_m06.syori_noryokuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm05_inner_m06' にある列 'syori_noryoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem05_inner_m06.syori_noryokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EDI_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tablem05_inner_m06.EDI_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'm05_inner_m06' にある列 'EDI_NO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablem05_inner_m06.EDI_NOColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
