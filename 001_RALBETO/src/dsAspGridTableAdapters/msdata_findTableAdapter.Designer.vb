Option Strict Off
Option Explicit On

Namespace dsAspGridTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class msdata_findTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _transaction As Global.System.Data.SqlClient.SqlTransaction

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "msdata_find"
            tableMapping.ColumnMappings.Add("登録番号", "登録番号")
            tableMapping.ColumnMappings.Add("交付日", "交付日")
            tableMapping.ColumnMappings.Add("交付番号", "交付番号")
            tableMapping.ColumnMappings.Add("整理番号", "整理番号")
            tableMapping.ColumnMappings.Add("kind_code", "kind_code")
            tableMapping.ColumnMappings.Add("name_code", "name_code")
            tableMapping.ColumnMappings.Add("廃棄物名称", "廃棄物名称")
            tableMapping.ColumnMappings.Add("数量", "数量")
            tableMapping.ColumnMappings.Add("un_code", "un_code")
            tableMapping.ColumnMappings.Add("単位", "単位")
            tableMapping.ColumnMappings.Add("h_code", "h_code")
            tableMapping.ColumnMappings.Add("排出事業者名", "排出事業者名")
            tableMapping.ColumnMappings.Add("j_code", "j_code")
            tableMapping.ColumnMappings.Add("排出事業場名", "排出事業場名")
            tableMapping.ColumnMappings.Add("t_code", "t_code")
            tableMapping.ColumnMappings.Add("運搬受託者名", "運搬受託者名")
            tableMapping.ColumnMappings.Add("s_code", "s_code")
            tableMapping.ColumnMappings.Add("処分受託者", "処分受託者")
            tableMapping.ColumnMappings.Add("co_code1", "co_code1")
            tableMapping.ColumnMappings.Add("処理区分名", "処理区分名")
            tableMapping.ColumnMappings.Add("sh_code1", "sh_code1")
            tableMapping.ColumnMappings.Add("処分方法", "処分方法")
            tableMapping.ColumnMappings.Add("運搬終了日", "運搬終了日")
            tableMapping.ColumnMappings.Add("処分終了日", "処分終了日")
            tableMapping.ColumnMappings.Add("最終処分日", "最終処分日")
            tableMapping.ColumnMappings.Add("最終更新日", "最終更新日")
            tableMapping.ColumnMappings.Add("u_tanto", "u_tanto")
            tableMapping.ColumnMappings.Add("最終更新者", "最終更新者")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.RALBETO.My.MySettings.Default.RALBETODataConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.key_num AS 登録番号,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.m_date AS 交付日,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.m_no AS 交付番号,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.ord_no AS 整理番号,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.kind_code,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.name_code,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  m102.name AS 廃棄物名称,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.quant AS 数量,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.un_code,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  m12.un_name AS 単位,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.h_code,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  m01.name AS 排出事業者名,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.j_code,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  m02.name AS 排出事業場名,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  mu.t_code,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  m03.name AS 運搬受託者名,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.s_code,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  m05.name AS 処分受託者,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.co_code1,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  m13.co_name AS 処理区分名,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.sh_code1,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  m131.sh_name AS 処分方法,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  mu.t_date AS 運搬終了日,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.s_date AS 処分終了日,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.ss_date AS 最終処分日,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.u_date AS 最終更新日,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.u_tanto,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  bt.name AS 最終更新者"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ralbeto.msdata md LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ralbeto.msdata_un mu ON mu.key_num = md.key_num AND mu.kukan = 1 LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ralbeto.m101 ON m101.kind_code = md.kind_code LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ralbeto.m102 ON m102.kind_code = md.kind_code AND m102.name_code = md.name_code LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ralbeto.m13 ON m13.co_code = md.co_code1 LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ralbeto.m131 ON m131.co_code = md.co_code1 AND m131.sh_code = md.sh_code1 LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ralbeto.m12 ON m12.un_code = md.un_code LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ralbeto.m01 ON m01.h_code = md.h_code LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ralbeto.m02 ON m02.h_code = md.h_code AND m02.j_code = md.j_code LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ralbeto.m03 ON m03.t_code = mu.t_code LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ralbeto.m05 ON m05.s_code = md.s_code LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ralbeto.m06 ON m06.s_code = md.s_code AND m06.j_code = md.sj_code LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ralbeto.Btanto bt ON bt.t_code = md.u_tanto"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((@key_sta = 0) OR (md.key_num >= @key_sta)) AND ((@key_end = 0) OR (md.key_num <= @key_end)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((@m_no_sta IS NULL) OR (md.m_no >= @m_no_sta)) AND ((@m_no_end IS NULL) OR (md.m_no <= @m_no_end)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((@m_date_sta IS NULL) OR (md.m_date >= @m_date_sta)) AND ((@m_date_end IS NULL) OR (md.m_date <= @m_date_end)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((@ord_sta IS NULL) OR (md.ord_no >= @ord_sta)) AND ((@ord_end IS NULL) OR (md.ord_no <= @ord_end)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((@t_date_sta IS NULL) OR (mu.t_date >= @t_date_sta)) AND ((@t_date_end IS NULL) OR (CAST(mu.t_date AS date) <= @t_date_end)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((@s_date_sta IS NULL) OR (md.s_date >= @s_date_sta)) AND ((@s_date_end IS NULL) OR (CAST(md.s_date AS date) <= @s_date_end)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((@ss_date_sta IS NULL) OR (md.ss_date >= @ss_date_sta)) AND ((@ss_date_end IS NULL) OR (CAST(md.ss_date AS date) <= @ss_date_end)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((@u_date_sta IS NULL) OR (md.u_date >= @u_date_sta)) AND ((@u_date_end IS NULL) OR (CAST(md.u_date AS date) <= @u_date_end)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((@co_code IS NULL) OR (md.co_code1 = @co_code)) AND ((@sh_code IS NULL) OR (md.sh_code1 = @sh_code)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((@h_code IS NULL) OR (md.h_code = @h_code)) AND ((@j_code IS NULL) OR (md.j_code = @j_code)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((@t_code IS NULL) OR (mu.t_code = @t_code)) AND ((@s_code IS NULL) OR (md.s_code = @s_code)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((@ss_scode IS NULL) OR (md.ss_scode = @ss_scode)) AND ((@kind_code IS NULL) OR (md.kind_code = @kind_code)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((@name_code IS NULL) OR (md.name_code = @name_code)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((@quant1 IS NULL) OR (md.quant = @quant1)) AND ((@quant2 IS NULL) OR (md.quant >= @quant2)) AND ((@quant3 IS NULL) OR (md.quant <= @quant3)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((@un_code IS NULL) OR (md.un_code = @un_code)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((@final = 0) OR (((md.ss_scode IS NULL) OR (md.ss_scode = 0)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "   ((@yk = 1) OR NOT EXISTS (SELECT mk.auto_num FROM ralbeto.msdatakind mk WHERE mk.key_num = md.key_num AND mk.yk_kbn = 1))))"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.key_num"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@key_sta", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "key_num", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@key_end", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "key_num", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@m_no_sta", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "m_no", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@m_no_end", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "m_no", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@m_date_sta", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "m_date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@m_date_end", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "m_date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ord_sta", Global.System.Data.SqlDbType.VarChar, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "ord_no", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ord_end", Global.System.Data.SqlDbType.VarChar, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "ord_no", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@t_date_sta", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "t_date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@t_date_end", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "t_date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@s_date_sta", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "s_date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@s_date_end", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "s_date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ss_date_sta", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ss_date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ss_date_end", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ss_date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@u_date_sta", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "u_date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@u_date_end", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "u_date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@co_code", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "co_code1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sh_code", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "sh_code1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@h_code", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "h_code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@j_code", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "j_code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@t_code", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "t_code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@s_code", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "s_code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ss_scode", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ss_scode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@kind_code", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "kind_code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@name_code", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "name_code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@quant1", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(3,Byte), "quant", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@quant2", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(3,Byte), "quant", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@quant3", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(3,Byte), "quant", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@un_code", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "un_code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@final", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "final", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@yk", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "yk", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.key_num AS 登録番号,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.m_date AS 交付日,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.m_no AS 交付番号,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.ord_no AS 整理番号,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.kind_code,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.name_code,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  m102.name AS 廃棄物名称,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.quant AS 数量,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.un_code,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  m12.un_name AS 単位,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.h_code,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  m01.name AS 排出事業者名,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.j_code,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  m02.name AS 排出事業場名,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  mu.t_code,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  m03.name AS 運搬受託者名,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.s_code,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  m05.name AS 処分受託者,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.co_code1,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  m13.co_name AS 処理区分名,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.sh_code1,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  m131.sh_name AS 処分方法,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  mu.t_date AS 運搬終了日,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.s_date AS 処分終了日,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.ss_date AS 最終処分日,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.u_date AS 最終更新日,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.u_tanto,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  bt.name AS 最終更新者"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ralbeto.msdata md LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ralbeto.msdata_un mu ON mu.key_num = md.key_num AND mu.kukan = 1 LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ralbeto.m101 ON m101.kind_code = md.kind_code LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ralbeto.m102 ON m102.kind_code = md.kind_code AND m102.name_code = md.name_code LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ralbeto.m13 ON m13.co_code = md.co_code1 LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ralbeto.m131 ON m131.co_code = md.co_code1 AND m131.sh_code = md.sh_code1 LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ralbeto.m12 ON m12.un_code = md.un_code LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ralbeto.m01 ON m01.h_code = md.h_code LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ralbeto.m02 ON m02.h_code = md.h_code AND m02.j_code = md.j_code LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ralbeto.m03 ON m03.t_code = mu.t_code LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ralbeto.m05 ON m05.s_code = md.s_code LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ralbeto.m06 ON m06.s_code = md.s_code AND m06.j_code = md.sj_code LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ralbeto.Btanto bt ON bt.t_code = md.u_tanto"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((@key_sta = 0) OR (md.key_num >= @key_sta)) AND ((@key_end = 0) OR (md.key_num <= @key_end)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((@m_no_sta IS NULL) OR (md.m_no >= @m_no_sta)) AND ((@m_no_end IS NULL) OR (md.m_no <= @m_no_end)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((@m_date_sta IS NULL) OR (md.m_date >= @m_date_sta)) AND ((@m_date_end IS NULL) OR (md.m_date <= @m_date_end)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((@ord_sta IS NULL) OR (md.ord_no >= @ord_sta)) AND ((@ord_end IS NULL) OR (md.ord_no <= @ord_end)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((@t_date_sta IS NULL) OR (mu.t_date >= @t_date_sta)) AND ((@t_date_end IS NULL) OR (CAST(mu.t_date AS date) <= @t_date_end)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((@s_date_sta IS NULL) OR (md.s_date >= @s_date_sta)) AND ((@s_date_end IS NULL) OR (CAST(md.s_date AS date) <= @s_date_end)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((@ss_date_sta IS NULL) OR (md.ss_date >= @ss_date_sta)) AND ((@ss_date_end IS NULL) OR (CAST(md.ss_date AS date) <= @ss_date_end)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((@u_date_sta IS NULL) OR (md.u_date >= @u_date_sta)) AND ((@u_date_end IS NULL) OR (CAST(md.u_date AS date) <= @u_date_end)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((@co_code IS NULL) OR (md.co_code1 = @co_code)) AND ((@sh_code IS NULL) OR (md.sh_code1 = @sh_code)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((@h_code IS NULL) OR (md.h_code = @h_code)) AND ((@j_code IS NULL) OR (md.j_code = @j_code)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((@t_code IS NULL) OR (mu.t_code = @t_code)) AND ((@s_code IS NULL) OR (md.s_code = @s_code)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((@ss_scode IS NULL) OR (md.ss_scode = @ss_scode)) AND ((@kind_code IS NULL) OR (md.kind_code = @kind_code)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((@name_code IS NULL) OR (md.name_code = @name_code)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((@quant1 IS NULL) OR (md.quant = @quant1)) AND ((@quant2 IS NULL) OR (md.quant >= @quant2)) AND ((@quant3 IS NULL) OR (md.quant <= @quant3)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((@un_code IS NULL) OR (md.un_code = @un_code)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((@final = 0) OR (((md.ss_scode IS NULL) OR (md.ss_scode = 0)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "   ((@yk = 1) OR NOT EXISTS (SELECT mk.auto_num FROM ralbeto.msdatakind mk WHERE mk.key_num = md.key_num AND mk.yk_kbn = 1)))) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  ((md.lock_kbn IS NULL) OR (md.lock_kbn = 0))"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "  md.key_num"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@key_sta", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "key_num", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@key_end", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "key_num", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@m_no_sta", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "m_no", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@m_no_end", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "m_no", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@m_date_sta", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "m_date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@m_date_end", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "m_date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ord_sta", Global.System.Data.SqlDbType.VarChar, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "ord_no", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ord_end", Global.System.Data.SqlDbType.VarChar, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "ord_no", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@t_date_sta", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "t_date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@t_date_end", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "t_date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@s_date_sta", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "s_date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@s_date_end", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "s_date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ss_date_sta", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ss_date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ss_date_end", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ss_date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@u_date_sta", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "u_date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@u_date_end", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "u_date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@co_code", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "co_code1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sh_code", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "sh_code1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@h_code", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "h_code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@j_code", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "j_code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@t_code", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "t_code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@s_code", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "s_code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ss_scode", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ss_scode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@kind_code", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "kind_code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@name_code", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "name_code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@quant1", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(3,Byte), "quant", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@quant2", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(3,Byte), "quant", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@quant3", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(3,Byte), "quant", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@un_code", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "un_code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@final", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "final", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@yk", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "yk", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overridable Overloads Function GetDataByManiFind1(ByVal key_sta As Integer, ByVal key_end As Integer, ByVal m_no_sta As Global.System.Nullable(Of Decimal), ByVal m_no_end As Global.System.Nullable(Of Decimal), ByVal m_date_sta As Global.System.Nullable(Of Date), ByVal m_date_end As Global.System.Nullable(Of Date), ByVal ord_sta As String, ByVal ord_end As String, ByVal t_date_sta As Global.System.Nullable(Of Date), ByVal t_date_end As Global.System.Nullable(Of Date), ByVal s_date_sta As Global.System.Nullable(Of Date), ByVal s_date_end As Global.System.Nullable(Of Date), ByVal ss_date_sta As Global.System.Nullable(Of Date), ByVal ss_date_end As Global.System.Nullable(Of Date), ByVal u_date_sta As Global.System.Nullable(Of Date), ByVal u_date_end As Global.System.Nullable(Of Date), ByVal co_code As Global.System.Nullable(Of Integer), ByVal sh_code As Global.System.Nullable(Of Integer), ByVal h_code As Global.System.Nullable(Of Integer), ByVal j_code As Global.System.Nullable(Of Integer), ByVal t_code As Global.System.Nullable(Of Integer), ByVal s_code As Global.System.Nullable(Of Integer), ByVal ss_scode As Global.System.Nullable(Of Integer), ByVal kind_code As Global.System.Nullable(Of Integer), ByVal name_code As Global.System.Nullable(Of Integer), ByVal quant1 As Global.System.Nullable(Of Decimal), ByVal quant2 As Global.System.Nullable(Of Decimal), ByVal quant3 As Global.System.Nullable(Of Decimal), ByVal un_code As Global.System.Nullable(Of Integer), ByVal final As Boolean, ByVal yk As Boolean) As dsAspGrid.msdata_findDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(key_sta,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(key_end,Integer)
            If (m_no_sta.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(m_no_sta.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (m_no_end.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(m_no_end.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (m_date_sta.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(m_date_sta.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (m_date_end.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(m_date_end.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (ord_sta Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(ord_sta,String)
            End If
            If (ord_end Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(ord_end,String)
            End If
            If (t_date_sta.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(8).Value = CType(t_date_sta.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (t_date_end.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(9).Value = CType(t_date_end.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (s_date_sta.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(10).Value = CType(s_date_sta.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (s_date_end.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(11).Value = CType(s_date_end.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (ss_date_sta.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(12).Value = CType(ss_date_sta.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (ss_date_end.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(13).Value = CType(ss_date_end.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (u_date_sta.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(14).Value = CType(u_date_sta.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (u_date_end.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(15).Value = CType(u_date_end.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (co_code.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(16).Value = CType(co_code.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (sh_code.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(17).Value = CType(sh_code.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (h_code.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(18).Value = CType(h_code.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (j_code.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(19).Value = CType(j_code.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (t_code.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(20).Value = CType(t_code.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (s_code.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(21).Value = CType(s_code.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (ss_scode.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(22).Value = CType(ss_scode.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (kind_code.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(23).Value = CType(kind_code.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (name_code.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(24).Value = CType(name_code.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (quant1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(25).Value = CType(quant1.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (quant2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(26).Value = CType(quant2.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (quant3.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(27).Value = CType(quant3.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (un_code.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(28).Value = CType(un_code.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(29).Value = CType(final,Boolean)
            Me.Adapter.SelectCommand.Parameters(30).Value = CType(yk,Boolean)
            Dim dataTable As dsAspGrid.msdata_findDataTable = New dsAspGrid.msdata_findDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Overloads Function GetDataByManiFind2(ByVal key_sta As Integer, ByVal key_end As Integer, ByVal m_no_sta As Global.System.Nullable(Of Decimal), ByVal m_no_end As Global.System.Nullable(Of Decimal), ByVal m_date_sta As Global.System.Nullable(Of Date), ByVal m_date_end As Global.System.Nullable(Of Date), ByVal ord_sta As String, ByVal ord_end As String, ByVal t_date_sta As Global.System.Nullable(Of Date), ByVal t_date_end As Global.System.Nullable(Of Date), ByVal s_date_sta As Global.System.Nullable(Of Date), ByVal s_date_end As Global.System.Nullable(Of Date), ByVal ss_date_sta As Global.System.Nullable(Of Date), ByVal ss_date_end As Global.System.Nullable(Of Date), ByVal u_date_sta As Global.System.Nullable(Of Date), ByVal u_date_end As Global.System.Nullable(Of Date), ByVal co_code As Global.System.Nullable(Of Integer), ByVal sh_code As Global.System.Nullable(Of Integer), ByVal h_code As Global.System.Nullable(Of Integer), ByVal j_code As Global.System.Nullable(Of Integer), ByVal t_code As Global.System.Nullable(Of Integer), ByVal s_code As Global.System.Nullable(Of Integer), ByVal ss_scode As Global.System.Nullable(Of Integer), ByVal kind_code As Global.System.Nullable(Of Integer), ByVal name_code As Global.System.Nullable(Of Integer), ByVal quant1 As Global.System.Nullable(Of Decimal), ByVal quant2 As Global.System.Nullable(Of Decimal), ByVal quant3 As Global.System.Nullable(Of Decimal), ByVal un_code As Global.System.Nullable(Of Integer), ByVal final As Boolean, ByVal yk As Boolean) As dsAspGrid.msdata_findDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(key_sta,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(key_end,Integer)
            If (m_no_sta.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(m_no_sta.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (m_no_end.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(m_no_end.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (m_date_sta.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(m_date_sta.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (m_date_end.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(m_date_end.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (ord_sta Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(ord_sta,String)
            End If
            If (ord_end Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(ord_end,String)
            End If
            If (t_date_sta.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(8).Value = CType(t_date_sta.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (t_date_end.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(9).Value = CType(t_date_end.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (s_date_sta.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(10).Value = CType(s_date_sta.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (s_date_end.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(11).Value = CType(s_date_end.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (ss_date_sta.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(12).Value = CType(ss_date_sta.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (ss_date_end.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(13).Value = CType(ss_date_end.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (u_date_sta.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(14).Value = CType(u_date_sta.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (u_date_end.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(15).Value = CType(u_date_end.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (co_code.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(16).Value = CType(co_code.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (sh_code.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(17).Value = CType(sh_code.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (h_code.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(18).Value = CType(h_code.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (j_code.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(19).Value = CType(j_code.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (t_code.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(20).Value = CType(t_code.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (s_code.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(21).Value = CType(s_code.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (ss_scode.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(22).Value = CType(ss_scode.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (kind_code.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(23).Value = CType(kind_code.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (name_code.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(24).Value = CType(name_code.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (quant1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(25).Value = CType(quant1.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (quant2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(26).Value = CType(quant2.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (quant3.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(27).Value = CType(quant3.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (un_code.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(28).Value = CType(un_code.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(29).Value = CType(final,Boolean)
            Me.Adapter.SelectCommand.Parameters(30).Value = CType(yk,Boolean)
            Dim dataTable As dsAspGrid.msdata_findDataTable = New dsAspGrid.msdata_findDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        '*****************************************************************************
        '共通変更
        ' 新しいタイムアウトでコマンドコレクションを更新する
        '*****************************************************************************
        Public Sub SetCommandTimeOut(ByVal timeOut As Integer)
            Dim cmd As SqlClient.SqlCommand
            ' コマンドコレクション内の各コマンドに対し繰り返し
            For Each cmd In Me.CommandCollection
                ' CommandTimeout を設定する。
                cmd.CommandTimeout = timeOut
            Next
        End Sub
    End Class
    
End Namespace
