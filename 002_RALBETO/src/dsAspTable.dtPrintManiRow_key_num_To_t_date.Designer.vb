Partial Public Class dsAspTable
	Inherits Global.System.Data.DataSet
	
	Partial Public Class dtPrintManiExDataTable
		Inherits Global.System.Data.DataTable
		Implements Global.System.Collections.IEnumerable
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsAspTable = New dsAspTable()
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
            attribute2.FixedValue = "dtPrintManiExDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
	Partial Public Class dtPrintManiRow
		Inherits Global.System.Data.DataRow
		
		Private tabledtPrintMani As dtPrintManiDataTable
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
			MyBase.New(rb)
			Me.tabledtPrintMani = CType(Me.Table,dtPrintManiDataTable)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property key_num() As Integer
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.key_numColumn),Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'key_num' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.key_numColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property h_code() As Integer
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.h_codeColumn),Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'h_code' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.h_codeColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property ord_no() As String
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.ord_noColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'ord_no' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.ord_noColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property m_kbn() As Short
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.m_kbnColumn),Short)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'm_kbn' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.m_kbnColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property mani_kbn() As Integer
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.mani_kbnColumn),Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'mani_kbn' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.mani_kbnColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property m_date() As Date
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.m_dateColumn),Date)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'm_date' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.m_dateColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property m_no() As Decimal
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.m_noColumn),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'm_no' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.m_noColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property j_code() As Integer
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.j_codeColumn),Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'j_code' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.j_codeColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property shozoku() As String
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.shozokuColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'shozoku' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.shozokuColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property shimei() As String
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.shimeiColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'shimei' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.shimeiColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property t_kbn() As Short
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.t_kbnColumn),Short)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't_kbn' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.t_kbnColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property kind_code() As Integer
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.kind_codeColumn),Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'kind_code' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.kind_codeColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property name_code() As Integer
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.name_codeColumn),Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'name_code' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.name_codeColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property quant() As Decimal
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.quantColumn),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'quant' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.quantColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property un_code() As Integer
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.un_codeColumn),Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'un_code' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.un_codeColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property fg_code() As Integer
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.fg_codeColumn),Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'fg_code' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.fg_codeColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property fg_name() As String
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.fg_nameColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'fg_name' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.fg_nameColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property yb_code1() As Integer
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.yb_code1Column),Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'yb_code1' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.yb_code1Column) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property yb_name1() As String
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.yb_name1Column),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'yb_name1' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.yb_name1Column) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property co_code1() As Integer
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.co_code1Column),Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'co_code1' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.co_code1Column) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property sh_code1() As Integer
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.sh_code1Column),Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'sh_code1' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.sh_code1Column) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property midd_dis() As String
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.midd_disColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'midd_dis' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.midd_disColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property last_dis() As String
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.last_disColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'last_dis' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.last_disColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property last_s_code() As Integer
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.last_s_codeColumn),Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'last_s_code' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.last_s_codeColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property last_sj_code() As Integer
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.last_sj_codeColumn),Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'last_sj_code' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.last_sj_codeColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property last_date() As Date
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.last_dateColumn),Date)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'last_date' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.last_dateColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property t_code() As Integer
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.t_codeColumn),Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't_code' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.t_codeColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property t_l_no() As Decimal
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.t_l_noColumn),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't_l_no' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.t_l_noColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property t_l_noto() As Decimal
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.t_l_notoColumn),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't_l_noto' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.t_l_notoColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property tn_code() As Integer
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.tn_codeColumn),Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'tn_code' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.tn_codeColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property tp_code() As Integer
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.tp_codeColumn),Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 'tp_code' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.tp_codeColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property t_tanto() As String
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.t_tantoColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't_tanto' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.t_tantoColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
		Public Property t_date() As Date
			Get
				Try 
					Return CType(Me(Me.tabledtPrintMani.t_dateColumn),Date)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'dtPrintMani' にある列 't_date' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tabledtPrintMani.t_dateColumn) = value
			End Set
		End Property
		
	End Class
	
End Class
