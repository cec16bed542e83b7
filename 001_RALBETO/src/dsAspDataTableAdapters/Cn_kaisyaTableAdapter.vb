Namespace dsAspDataTableAdapters
    
    Partial Public Class Cn_kaisyaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this method when only user code is
        ''' being debugged, so a breakpoint or exception inside it may not stop here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            ' The adapter is built once, and all mapping and commands are attached to this single
            ' instance. Anything that replaces _adapter afterwards loses the table mapping and the
            ' concurrency checks below.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' One mapping covers the table and all its columns. The column list below must contain
            ' every column the other commands name as a source column, so that Update can read
            ' each parameter's value from the row.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the name DbDataAdapter gives the first result set when Fill or Update is
            ' called without a source table name. Mapping it to "Cn_kaisya" is what sends fetched
            ' rows into the typed table, and lets Update find that table's rows. If this string
            ' changes, results land in a new untyped table named after the source.
            tableMapping.SourceTable = "Table"
            ' DataSetTable names the DataSet side of the mapping. Fill(DataSet) puts fetched rows
            ' into the table carrying exactly this name. Under the adapter's default
            ' MissingSchemaAction of Add, it creates that table when the DataSet has none.
            ' Update(DataSet) looks in the same table for its Added, Modified and Deleted rows. A
            ' DataSet whose table went by another name would therefore get a second table on Fill
            ' rather than having its own table filled.
            tableMapping.DataSetTable = "Cn_kaisya"
            ' Every column maps to a source column of the same name. The first argument must match
            ' the column name returned by the query, and the second the DataSet column. If either
            ' side is renamed, only that argument changes. Adding a column needs seven changes in
            ' step: a mapping here, the DELETE text, its IsNull and Original parameters, the
            ' INSERT column, value and select lists, its parameter, the UPDATE SET, WHERE and
            ' select text, and its three parameters.
            tableMapping.ColumnMappings.Add("cnst", "cnst")
            ' name is sent as VarChar by the Insert, Update and Delete commands, and it has an
            ' IsNull branch in both WHERE clauses. A row may therefore carry DBNull in name when
            ' it is read and still be updated or deleted, because the branch for a NULL Original
            ' lets the check match a NULL on the server.
            tableMapping.ColumnMappings.Add("name", "name")
            ' A column mapping carries names only, not a type. The VarChar type each command sends
            ' for y_no is set on its parameters further down, and the DataRow's own column type
            ' comes from the DataTable's column definition. If the column's type changes on the
            ' server, those parameters change, not this line.
            tableMapping.ColumnMappings.Add("y_no", "y_no")
            ' adr1 and adr2 are separate VarChar columns with separate IsNull flags and Original
            ' values. One can be DBNull while the other holds text. The WHERE clauses test them
            ' independently, so a server-side change to either one is enough to refuse an update
            ' or delete of the row.
            tableMapping.ColumnMappings.Add("adr1", "adr1")
            tableMapping.ColumnMappings.Add("adr2", "adr2")
            ' tel and fax are text, not numbers. A value such as "0123" is written and compared
            ' character by character under the column's collation. Leading zeros and separators
            ' therefore survive a write, and two strings that differ only in separators count as
            ' different values in the concurrency checks.
            tableMapping.ColumnMappings.Add("tel", "tel")
            tableMapping.ColumnMappings.Add("fax", "fax")
            ' uk_kbn is the first SmallInt column. Twenty-four of the 57 columns go out as
            ' SmallInt: uk_kbn, WEB_KBN, settle_mon, us_kbn, zei_uni, tax_cal, hasu, the three
            ' _shiire columns, seikyu_shimebi, kaisyu_code, kaisyu_date, the three payment_
            ' columns and the eight logo_ columns.
            tableMapping.ColumnMappings.Add("uk_kbn", "uk_kbn")
            ' ji_shimebi is mapped like every other column. The Int type that sets it apart from
            ' the SmallInt day columns lives on its parameters, so this line stays the same
            ' whatever type the commands use.
            tableMapping.ColumnMappings.Add("ji_shimebi", "ji_shimebi")
            ' in_s_date opens a group of five DateTime columns: in_s_date, in_e_date, in_ss_date,
            ' in_es_date and in_sk_date. Each has its own IsNull flag, so any subset of the five
            ' can be DBNull in a row without changing how the others are compared.
            tableMapping.ColumnMappings.Add("in_s_date", "in_s_date")
            tableMapping.ColumnMappings.Add("in_e_date", "in_e_date")
            ' in_ss_date and in_es_date differ from in_s_date and in_e_date by a single letter.
            ' Each spelling appears in this mapping, in the SQL text and in three parameter names
            ' per column (@x, @IsNull_x and @Original_x). A rename has to be carried through all
            ' of them letter for letter.
            tableMapping.ColumnMappings.Add("in_ss_date", "in_ss_date")
            tableMapping.ColumnMappings.Add("in_es_date", "in_es_date")
            ' The mapping also applies to the record that the INSERT and UPDATE batches return.
            ' Each column of that refresh record is copied into the DataSet column named here, and
            ' this is how a server-rounded value such as in_sk_date gets back into the row.
            tableMapping.ColumnMappings.Add("in_sk_date", "in_sk_date")
            ' seikyu_name is a separate VarChar column from name. The SET, VALUES and WHERE lists
            ' treat the two independently, so writing one never touches the other. Each has its
            ' own flag and Original parameter in the concurrency checks.
            tableMapping.ColumnMappings.Add("seikyu_name", "seikyu_name")
            ' u_date is written from the DataRow like any other column. The SET and VALUES lists
            ' take @u_date from the row's Current value, and no statement here fills it from the
            ' server clock. A caller that wants it to record the time of a write must set it in
            ' the row before Update.
            tableMapping.ColumnMappings.Add("u_date", "u_date")
            ' u_tanto is Int and, like u_date, is written from the row and nothing else. A new row
            ' left at DBNull for it inserts NULL, and an update writes back whatever the row
            ' holds. The column therefore holds only what the caller sets.
            tableMapping.ColumnMappings.Add("u_tanto", "u_tanto")
            ' SEND_TANTO keeps its upper-case spelling here and in @SEND_TANTO, @IsNull_SEND_TANTO
            ' and @Original_SEND_TANTO. The mapping's source name must match the name the SELECT
            ' returns for the column. A rename on the server means renaming it in the SQL text, in
            ' this mapping and in all three parameter names.
            tableMapping.ColumnMappings.Add("SEND_TANTO", "SEND_TANTO")
            ' RALBETO_ID is Int in every command and nullable in the WHERE checks. A row can be
            ' read, updated and deleted while this column is DBNull. Giving it a value later is an
            ' ordinary update of its Current value.
            tableMapping.ColumnMappings.Add("RALBETO_ID", "RALBETO_ID")
            ' Mapped by the same identity rule as the other columns. The first argument must match
            ' the column name the query returns.
            tableMapping.ColumnMappings.Add("PASSWORD", "PASSWORD")
            ' MAIL is VarChar. Whether "=" in the concurrency checks tells "Abc" from "abc"
            ' depends on the column's collation. Under a case-insensitive collation, a server-side
            ' change that only alters letter case still matches the Original, and the update goes
            ' ahead over it.
            tableMapping.ColumnMappings.Add("MAIL", "MAIL")
            ' WEB_KBN is written in upper case like T_CODE and S_CODE, but its type is SmallInt,
            ' like the lower-case _kbn columns. Here the case of a name says nothing about the
            ' column's type; only the parameters settle that.
            tableMapping.ColumnMappings.Add("WEB_KBN", "WEB_KBN")
            ' T_CODE and S_CODE are Int and upper-case. The lower-case t2_code, t3_code, s2_code
            ' and s3_code near the end of the list are four more Int columns, each with its own
            ' mapping and parameters. None of the six is derived from another by these commands.
            tableMapping.ColumnMappings.Add("T_CODE", "T_CODE")
            tableMapping.ColumnMappings.Add("S_CODE", "S_CODE")
            ' settle_mon is SmallInt. A value of 0 is an ordinary value, not NULL. A row holding 0
            ' sends @IsNull_settle_mon = 0 and is checked with [settle_mon] = 0; only DBNull
            ' switches the check to IS NULL.
            tableMapping.ColumnMappings.Add("settle_mon", "settle_mon")
            ' us_kbn, zei_uni, tax_cal and hasu are four consecutive SmallInt columns.
            ' zei_uni_shiire, tax_cal_shiire and hasu_shiire below have the same type as the last
            ' three, but they are separate columns. These commands never copy a value between a
            ' column and its _shiire counterpart.
            tableMapping.ColumnMappings.Add("us_kbn", "us_kbn")
            tableMapping.ColumnMappings.Add("zei_uni", "zei_uni")
            tableMapping.ColumnMappings.Add("tax_cal", "tax_cal")
            tableMapping.ColumnMappings.Add("hasu", "hasu")
            ' seikyu_shimebi and payment_shimebi are both SmallInt and both map by identity. A
            ' value returned by the refresh SELECT goes straight back into the DataSet column of
            ' the same name, and after AcceptChanges it becomes the value the next check compares.
            tableMapping.ColumnMappings.Add("seikyu_shimebi", "seikyu_shimebi")
            ' kaisyu_date is sent as SmallInt, not as DateTime, and so is payment_date. Neither
            ' takes part in the 1/300-second rounding of the seven DateTime columns. A .NET
            ' DateTime placed in either column would fail to convert when its parameter is bound.
            tableMapping.ColumnMappings.Add("kaisyu_code", "kaisyu_code")
            tableMapping.ColumnMappings.Add("kaisyu_date", "kaisyu_date")
            tableMapping.ColumnMappings.Add("zei_uni_shiire", "zei_uni_shiire")
            tableMapping.ColumnMappings.Add("tax_cal_shiire", "tax_cal_shiire")
            tableMapping.ColumnMappings.Add("hasu_shiire", "hasu_shiire")
            ' payment_shimebi, payment_code and payment_date match seikyu_shimebi, kaisyu_code and
            ' kaisyu_date in type: all six are SmallInt. They are still independent columns, each
            ' with its own mapping, flag and Original parameter.
            tableMapping.ColumnMappings.Add("payment_shimebi", "payment_shimebi")
            tableMapping.ColumnMappings.Add("payment_code", "payment_code")
            tableMapping.ColumnMappings.Add("payment_date", "payment_date")
            ' dt_stock_sta is the seventh DateTime column, and the only one outside the in_ group
            ' and u_date. It is written and refreshed like the others, so after Update the row
            ' holds the server's rounded time and not the one the caller set.
            tableMapping.ColumnMappings.Add("dt_stock_sta", "dt_stock_sta")
            ' logo_bill begins eight SmallInt logo_ columns: logo_bill, logo_deliver, logo_estim,
            ' logo_stamp, logo_scale, logo_receipt, logo_payment and logo_invoice. They are not
            ' next to each other in this list. user_id, s_pass, h_code and h_codes sit between
            ' logo_deliver and logo_estim, and the y_honor_ pair sits between logo_stamp and
            ' logo_scale.
            tableMapping.ColumnMappings.Add("logo_bill", "logo_bill")
            tableMapping.ColumnMappings.Add("logo_deliver", "logo_deliver")
            ' user_id is an Int column; its parameters below are all Int.
            tableMapping.ColumnMappings.Add("user_id", "user_id")
            ' s_pass is the only NChar column of the 57. If the stored value comes back from the
            ' refresh padded with trailing spaces, the DataRow then holds the padded string. .NET
            ' string equality, unlike SQL Server's "=", treats "ab" and "ab  " as different.
            tableMapping.ColumnMappings.Add("s_pass", "s_pass")
            ' h_code and h_codes are two Int columns whose names differ by one letter. Each has
            ' its own mapping and parameters. A parameter that named the wrong one as its source
            ' column would compare or write the other column's value.
            tableMapping.ColumnMappings.Add("h_code", "h_code")
            tableMapping.ColumnMappings.Add("h_codes", "h_codes")
            tableMapping.ColumnMappings.Add("logo_estim", "logo_estim")
            tableMapping.ColumnMappings.Add("logo_stamp", "logo_stamp")
            ' y_honor_ur and y_honor_sh are the only TinyInt columns of the 57, narrower than
            ' every other integer column here.
            tableMapping.ColumnMappings.Add("y_honor_ur", "y_honor_ur")
            tableMapping.ColumnMappings.Add("y_honor_sh", "y_honor_sh")
            tableMapping.ColumnMappings.Add("logo_scale", "logo_scale")
            tableMapping.ColumnMappings.Add("logo_receipt", "logo_receipt")
            tableMapping.ColumnMappings.Add("logo_payment", "logo_payment")
            tableMapping.ColumnMappings.Add("logo_invoice", "logo_invoice")
            ' t2_code, t3_code, s2_code and s3_code close the list. All four are Int and nullable
            ' in the WHERE checks. The same four come last in the INSERT column list, the SET
            ' list, both WHERE clauses and the refresh SELECT.
            tableMapping.ColumnMappings.Add("t2_code", "t2_code")
            tableMapping.ColumnMappings.Add("t3_code", "t3_code")
            tableMapping.ColumnMappings.Add("s2_code", "s2_code")
            ' Fifty-seven mappings in all. By the SqlDbType the commands give each column, they
            ' are 13 Int, 24 SmallInt, 2 TinyInt, 7 DateTime, 10 VarChar and 1 NChar. The same 57
            ' names appear in the INSERT column list, the SET list and the refresh SELECT.
            tableMapping.ColumnMappings.Add("s3_code", "s3_code")
            ' Registers the mapping on the adapter. Without it, Fill and Update would look for a
            ' DataSet table named "Table" and not "Cn_kaisya". Each DataSet column is also bound
            ' to its source column through this same mapping.
            Me._adapter.TableMappings.Add(tableMapping)
            ' The delete statement needs no Current values. It names only Original values and
            ' IsNull flags, because the DataRow it serves is in the Deleted state.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' The command takes the connection object that Me.Connection returns at the moment
            ' this method runs. Insert and Update do the same, so the three commands share one
            ' connection. Opening, closing and transactions on that connection therefore apply to
            ' all three.
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Optimistic concurrency: the row is deleted only if every column still equals the
            ' value read into the DataRow. If anyone changed any column since the read, the WHERE
            ' matches nothing and the statement reports 0 rows. The adapter then raises
            ' DBConcurrencyException, or sets a RowError if ContinueUpdateOnError is on. A
            ' nullable column cannot be compared with plain "=", because NULL = NULL is unknown in
            ' SQL and a row holding NULL would never match. Each column therefore has two
            ' branches: one for an Original value that was NULL, one for equality. Example: tel
            ' read as NULL sends @IsNull_tel = 1, so the row matches only while [tel] IS NULL. If
            ' tel is now "03", neither branch is true and nothing is deleted.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [ralbeto].[Cn_kaisya] WHERE (([cnst] = @Original_cnst)" & _
                " AND ((@IsNull_name = 1 AND [name] IS NULL) OR ([name] = @Original_name))" & _
                " AND ((@IsNull_y_no = 1 AND [y_no] IS NULL) OR ([y_no] = @Original_y_no))" & _
                " AND ((@IsNull_adr1 = 1 AND [adr1] IS NULL) OR ([adr1] = @Original_adr1))" & _
                " AND ((@IsNull_adr2 = 1 AND [adr2] IS NULL) OR ([adr2] = @Original_adr2))" & _
                " AND ((@IsNull_tel = 1 AND [tel] IS NULL) OR ([tel] = @Original_tel))" & _
                " AND ((@IsNull_fax = 1 AND [fax] IS NULL) OR ([fax] = @Original_fax))" & _
                " AND ((@IsNull_uk_kbn = 1 AND [uk_kbn] IS NULL) OR ([uk_kbn] = @Original_uk_kbn))" & _
                " AND ((@IsNull_ji_shimebi = 1 AND [ji_shimebi] IS NULL) OR ([ji_shimebi] = @Original_ji_shimebi))" & _
                " AND ((@IsNull_in_s_date = 1 AND [in_s_date] IS NULL) OR ([in_s_date] = @Original_in_s_date))" & _
                " AND ((@IsNull_in_e_date = 1 AND [in_e_date] IS NULL) OR ([in_e_date] = @Original_in_e_date))" & _
                " AND ((@IsNull_in_ss_date = 1 AND [in_ss_date] IS NULL) OR ([in_ss_date] = @Original_in_ss_date))" & _
                " AND ((@IsNull_in_es_date = 1 AND [in_es_date] IS NULL) OR ([in_es_date] = @Original_in_es_date))" & _
                " AND ((@IsNull_in_sk_date = 1 AND [in_sk_date] IS NULL) OR ([in_sk_date] = @Original_in_sk_date))" & _
                " AND ((@IsNull_seikyu_name = 1 AND [seikyu_name] IS NULL) OR ([seikyu_name] = @Original_seikyu_name))" & _
                " AND ((@IsNull_u_date = 1 AND [u_date] IS NULL) OR ([u_date] = @Original_u_date))" & _
                " AND ((@IsNull_u_tanto = 1 AND [u_tanto] IS NULL) OR ([u_tanto] = @Original_u_tanto))" & _
                " AND ((@IsNull_SEND_TANTO = 1 AND [SEND_TANTO] IS NULL) OR ([SEND_TANTO] = @Original_SEND_TANTO))" & _
                " AND ((@IsNull_RALBETO_ID = 1 AND [RALBETO_ID] IS NULL) OR ([RALBETO_ID] = @Original_RALBETO_ID))" & _
                " AND ((@IsNull_PASSWORD = 1 AND [PASSWORD] IS NULL) OR ([PASSWORD] = @Original_PASSWORD))" & _
                " AND ((@IsNull_MAIL = 1 AND [MAIL] IS NULL) OR ([MAIL] = @Original_MAIL))" & _
                " AND ((@IsNull_WEB_KBN = 1 AND [WEB_KBN] IS NULL) OR ([WEB_KBN] = @Original_WEB_KBN))" & _
                " AND ((@IsNull_T_CODE = 1 AND [T_CODE] IS NULL) OR ([T_CODE] = @Original_T_CODE))" & _
                " AND ((@IsNull_S_CODE = 1 AND [S_CODE] IS NULL) OR ([S_CODE] = @Original_S_CODE))" & _
                " AND ((@IsNull_settle_mon = 1 AND [settle_mon] IS NULL) OR ([settle_mon] = @Original_settle_mon))" & _
                " AND ((@IsNull_us_kbn = 1 AND [us_kbn] IS NULL) OR ([us_kbn] = @Original_us_kbn))" & _
                " AND ((@IsNull_zei_uni = 1 AND [zei_uni] IS NULL) OR ([zei_uni] = @Original_zei_uni))" & _
                " AND ((@IsNull_tax_cal = 1 AND [tax_cal] IS NULL) OR ([tax_cal] = @Original_tax_cal))" & _
                " AND ((@IsNull_hasu = 1 AND [hasu] IS NULL) OR ([hasu] = @Original_hasu))" & _
                " AND ((@IsNull_seikyu_shimebi = 1 AND [seikyu_shimebi] IS NULL) OR ([seikyu_shimebi] = @Original_seikyu_shimebi))" & _
                " AND ((@IsNull_kaisyu_code = 1 AND [kaisyu_code] IS NULL) OR ([kaisyu_code] = @Original_kaisyu_code))" & _
                " AND ((@IsNull_kaisyu_date = 1 AND [kaisyu_date] IS NULL) OR ([kaisyu_date] = @Original_kaisyu_date))" & _
                " AND ((@IsNull_zei_uni_shiire = 1 AND [zei_uni_shiire] IS NULL) OR ([zei_uni_shiire] = @Original_zei_uni_shiire))" & _
                " AND ((@IsNull_tax_cal_shiire = 1 AND [tax_cal_shiire] IS NULL) OR ([tax_cal_shiire] = @Original_tax_cal_shiire))" & _
                " AND ((@IsNull_hasu_shiire = 1 AND [hasu_shiire] IS NULL) OR ([hasu_shiire] = @Original_hasu_shiire))" & _
                " AND ((@IsNull_payment_shimebi = 1 AND [payment_shimebi] IS NULL) OR ([payment_shimebi] = @Original_payment_shimebi))" & _
                " AND ((@IsNull_payment_code = 1 AND [payment_code] IS NULL) OR ([payment_code] = @Original_payment_code))" & _
                " AND ((@IsNull_payment_date = 1 AND [payment_date] IS NULL) OR ([payment_date] = @Original_payment_date))" & _
                " AND ((@IsNull_dt_stock_sta = 1 AND [dt_stock_sta] IS NULL) OR ([dt_stock_sta] = @Original_dt_stock_sta))" & _
                " AND ((@IsNull_logo_bill = 1 AND [logo_bill] IS NULL) OR ([logo_bill] = @Original_logo_bill))" & _
                " AND ((@IsNull_logo_deliver = 1 AND [logo_deliver] IS NULL) OR ([logo_deliver] = @Original_logo_deliver))" & _
                " AND ((@IsNull_user_id = 1 AND [user_id] IS NULL) OR ([user_id] = @Original_user_id))" & _
                " AND ((@IsNull_s_pass = 1 AND [s_pass] IS NULL) OR ([s_pass] = @Original_s_pass))" & _
                " AND ((@IsNull_h_code = 1 AND [h_code] IS NULL) OR ([h_code] = @Original_h_code))" & _
                " AND ((@IsNull_h_codes = 1 AND [h_codes] IS NULL) OR ([h_codes] = @Original_h_codes))" & _
                " AND ((@IsNull_logo_estim = 1 AND [logo_estim] IS NULL) OR ([logo_estim] = @Original_logo_estim))" & _
                " AND ((@IsNull_logo_stamp = 1 AND [logo_stamp] IS NULL) OR ([logo_stamp] = @Original_logo_stamp))" & _
                " AND ((@IsNull_y_honor_ur = 1 AND [y_honor_ur] IS NULL) OR ([y_honor_ur] = @Original_y_honor_ur))" & _
                " AND ((@IsNull_y_honor_sh = 1 AND [y_honor_sh] IS NULL) OR ([y_honor_sh] = @Original_y_honor_sh))" & _
                " AND ((@IsNull_logo_scale = 1 AND [logo_scale] IS NULL) OR ([logo_scale] = @Original_logo_scale))" & _
                " AND ((@IsNull_logo_receipt = 1 AND [logo_receipt] IS NULL) OR ([logo_receipt] = @Original_logo_receipt))" & _
                " AND ((@IsNull_logo_payment = 1 AND [logo_payment] IS NULL) OR ([logo_payment] = @Original_logo_payment))" & _
                " AND ((@IsNull_logo_invoice = 1 AND [logo_invoice] IS NULL) OR ([logo_invoice] = @Original_logo_invoice))" & _
                " AND ((@IsNull_t2_code = 1 AND [t2_code] IS NULL) OR ([t2_code] = @Original_t2_code))" & _
                " AND ((@IsNull_t3_code = 1 AND [t3_code] IS NULL) OR ([t3_code] = @Original_t3_code))" & _
                " AND ((@IsNull_s2_code = 1 AND [s2_code] IS NULL) OR ([s2_code] = @Original_s2_code))" & _
                " AND ((@IsNull_s3_code = 1 AND [s3_code] IS NULL) OR ([s3_code] = @Original_s3_code)))"
            ' Text, because the command is an inline SQL statement. Insert and Update send two
            ' statements separated by a semicolon, which only works as Text; a stored-procedure
            ' command type would treat the whole string as a procedure name.
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' cnst is the only column compared without an IsNull branch, so it acts as the row's
            ' key in the WHERE clause. A row whose Original cnst is DBNull can never match, and
            ' deleting it always ends in a concurrency failure. The Original version is used
            ' because a deleted DataRow has no Current version.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_cnst", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cnst", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' The True argument is sourceColumnNullMapping. With it set, the adapter does not send
            ' the column's value here. It sends 1 when the row's Original value for that column is
            ' DBNull, and 0 otherwise. That is why every @IsNull_ parameter is Int whatever the
            ' column type. If the flag were False, the raw column value would be sent, and
            ' "@IsNull_x = 1" would compare text, dates or numbers with 1.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_name", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "name", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            ' Size 0 lets SqlClient size the parameter from the value sent, so strings of any
            ' length reach the server. Whether a long value fits is decided by the column
            ' definition, not here. VarChar is non-Unicode, so the text is converted to the
            ' server's code page on the way in. The refresh SELECT brings back the stored form.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "name", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' Worked case for a text column: Original y_no "100" sends 0 here and "100" as
            ' @Original_y_no, so only the equality branch can hold. Suppose another session has
            ' set y_no to NULL. The IS NULL branch is off because the flag is 0, and NULL = '100'
            ' is unknown, so the row is not matched and the delete is refused. A change to NULL is
            ' caught like any other change.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_y_no", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "y_no", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            ' SQL Server's "=" on VarChar ignores trailing spaces. A server value that has only
            ' gained or lost trailing blanks since the read therefore still matches this Original,
            ' and the delete goes ahead.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_y_no", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "y_no", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' Each flag names the same source column and version as the Original parameter after
            ' it. Suppose they disagreed, with a flag reading adr1 and a value reading adr2. The
            ' flag would choose the branch for one column while the value fed the other, and rows
            ' could match or fail for the wrong reason.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_adr1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "adr1", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            ' The adapter sets this parameter's Value from the deleted row's Original adr1 just
            ' before it runs the command for that row. One command object therefore serves every
            ' deleted row in an Update call, and nothing here keeps a value from one row to the
            ' next.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_adr1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "adr1", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' adr1 and adr2 can differ in nullness. Original adr1 "X" with adr2 DBNull sends
            ' @IsNull_adr1 = 0 and @IsNull_adr2 = 1. The row then matches only while adr1 is 'X'
            ' and adr2 IS NULL on the server.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_adr2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "adr2", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            ' When the Original is DBNull, this parameter goes out as NULL. Its equality branch is
            ' then unknown, which leaves the IS NULL branch to decide on its own.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_adr2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "adr2", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tel", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tel", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tel", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tel", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' fax repeats the tel pattern: the flag first, then the value, both from the Original
            ' version. A NULL fax and a non-null tel are checked independently, each through its
            ' own branch.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fax", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fax", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fax", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fax", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' Worked case for a number column: Original uk_kbn 3 sends 0 here and 3 as the value.
            ' If the server now holds 4, both branches fail and the DELETE reports 0 rows. The
            ' exception the adapter then raises carries this row in its Row property, so a handler
            ' can find out which row was refused.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_uk_kbn", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "uk_kbn", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            ' SmallInt holds -32,768 to 32,767. The classification, tax, rounding, day and logo
            ' columns typed this way must keep values in that range, or binding the parameter
            ' fails before any SQL runs.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_uk_kbn", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "uk_kbn", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' Worked case for zero: Original ji_shimebi 0 is a value, not NULL, so the flag is 0
            ' and the WHERE needs [ji_shimebi] = 0. A server row holding NULL there fails both
            ' branches. This pair keeps 0 and NULL apart.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ji_shimebi", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ji_shimebi", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            ' ji_shimebi is Int, while the other shimebi and day columns (seikyu_shimebi,
            ' payment_shimebi, kaisyu_date, payment_date) are SmallInt. A value above 32,767 fits
            ' here but would not fit in those columns. Keep the Insert and Update parameters for
            ' this column as Int as well.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ji_shimebi", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ji_shimebi", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' A date column uses the same two branches. Original in_s_date DBNull sends 1 here and
            ' NULL as the value, so the row is deleted only while in_s_date is still NULL. If
            ' someone has since filled in a date, nothing is deleted.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_in_s_date", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "in_s_date", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            ' SqlDbType.DateTime covers 1753-01-01 to 9999-12-31 and stores time in steps of about
            ' 3 ms. A DateTime before 1753, such as DateTime.MinValue, throws when the parameter
            ' is bound. The Original value was read from the same column type, so it compares
            ' exactly with what is stored.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_in_s_date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "in_s_date", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' in_e_date, in_ss_date, in_es_date and in_sk_date repeat the in_s_date pattern with
            ' DateTime values. The 0, 0 after Input are precision and scale. These apply to
            ' Decimal parameters, and a DateTime parameter takes no notice of them.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_in_e_date", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "in_e_date", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            ' The closing Nothing, "", "", "" are the starting Value and three XML
            ' schema-collection names. The schema names matter only for SqlDbType.Xml, and the
            ' adapter replaces Value from the row before each execution. None of these four reach
            ' the server.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_in_e_date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "in_e_date", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' Flags read DataRowVersion.Original, like their values. Suppose a flag read Current
            ' instead and the caller had just cleared in_ss_date. The flag would report NULL while
            ' the server still held the old date, the IS NULL branch would fail, and the row could
            ' not be matched.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_in_ss_date", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "in_ss_date", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_in_ss_date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "in_ss_date", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' Size 0 has no effect on a DateTime parameter. Fixed-size types such as DateTime,
            ' Int, SmallInt and TinyInt take their size from the type, so of all the parameters
            ' here only the VarChar and NChar ones would be affected by a size.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_in_es_date", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "in_es_date", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_in_es_date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "in_es_date", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' Each date is compared exactly. Suppose an Original was set in memory rather than
            ' read from the server, for example by calling AcceptChanges on an edited row. It must
            ' then equal the stored value to the 1/300 second, or the delete finds nothing.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_in_sk_date", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "in_sk_date", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_in_sk_date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "in_sk_date", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' seikyu_name is checked on its own, apart from name. A delete therefore needs both to
            ' be unchanged on the server, and a change to either one since the read is enough to
            ' keep the row in place.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_seikyu_name", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "seikyu_name", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_seikyu_name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "seikyu_name", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' A row whose u_date was NULL when read sends 1 here, so the delete succeeds only if
            ' nobody has written a u_date since.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_u_date", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "u_date", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            ' u_date and u_tanto are compared like every other column. No separate row-version
            ' column decides conflicts; any difference in any of the 57 columns does.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_u_date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "u_date", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' u_tanto's Original is sent as a 4-byte integer between -2,147,483,648 and
            ' 2,147,483,647. The flag beside it is Int as well, but it carries only 0 or 1,
            ' because the adapter computes it rather than reading the column.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_u_tanto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "u_tanto", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_u_tanto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "u_tanto", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SEND_TANTO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SEND_TANTO", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            ' SEND_TANTO is text (VarChar), while u_tanto is Int. Values from one cannot be
            ' assigned to the other without conversion, and each is compared with its own type in
            ' the WHERE clause.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SEND_TANTO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SEND_TANTO", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' The RALBETO_ID flag is 1 when the row was read with RALBETO_ID DBNull. The Int value
            ' after it then goes out as NULL, and the delete matches only while the server column
            ' is still NULL.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RALBETO_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RALBETO_ID", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            ' RALBETO_ID is compared as Int. A DataRow value that is not numeric fails when the
            ' parameter is bound, not in SQL.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RALBETO_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RALBETO_ID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' PASSWORD is in the WHERE like the other text columns. If it changed on the server
            ' after the row was read, this delete is refused. Its flag and value follow the same
            ' Original-version rule as every other pair.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PASSWORD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PASSWORD", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PASSWORD", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PASSWORD", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MAIL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MAIL", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MAIL", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MAIL", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_WEB_KBN", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WEB_KBN", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            ' WEB_KBN is SmallInt, like the other classification columns ending in kbn. Its IsNull
            ' flag is Int like all the others.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_WEB_KBN", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WEB_KBN", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' The T_CODE flag and value are both SqlDbType.Int, so the type alone does not tell
            ' them apart. The sourceColumnNullMapping argument, True here and False on the next
            ' parameter, makes one a 0-or-1 flag and the other the column value.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_T_CODE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "T_CODE", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_T_CODE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "T_CODE", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_S_CODE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_CODE", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_S_CODE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_CODE", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_settle_mon", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "settle_mon", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            ' SmallInt, the type the Insert and Update commands also use for settle_mon. A number
            ' written by those commands therefore compares here with no change of type.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_settle_mon", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "settle_mon", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_us_kbn", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "us_kbn", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_us_kbn", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "us_kbn", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_zei_uni", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "zei_uni", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_zei_uni", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "zei_uni", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' zei_uni, tax_cal and hasu are checked one by one. A server-side change to any one of
            ' the three after the read is enough to refuse the delete, even when the other two
            ' still match.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tax_cal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tax_cal", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tax_cal", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tax_cal", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_hasu", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "hasu", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_hasu", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "hasu", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_seikyu_shimebi", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "seikyu_shimebi", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_seikyu_shimebi", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "seikyu_shimebi", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_kaisyu_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "kaisyu_code", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_kaisyu_code", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "kaisyu_code", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_kaisyu_date", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "kaisyu_date", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_kaisyu_date", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "kaisyu_date", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' The _shiire pairs start here. They are separate from the zei_uni, tax_cal and hasu
            ' pairs, so a row can hold a value in one set and NULL in the other, and each column
            ' is checked against its own Original.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_zei_uni_shiire", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "zei_uni_shiire", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_zei_uni_shiire", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "zei_uni_shiire", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tax_cal_shiire", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tax_cal_shiire", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tax_cal_shiire", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tax_cal_shiire", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_hasu_shiire", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "hasu_shiire", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_hasu_shiire", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "hasu_shiire", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_payment_shimebi", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "payment_shimebi", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_payment_shimebi", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "payment_shimebi", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_payment_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "payment_code", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_payment_code", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "payment_code", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_payment_date", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "payment_date", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_payment_date", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "payment_date", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_dt_stock_sta", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dt_stock_sta", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            ' dt_stock_sta follows the same DateTime range and 1/300-second rounding as the other
            ' date columns. A time written with finer precision is stored rounded, and only the
            ' refreshed row value will match again.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_dt_stock_sta", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dt_stock_sta", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' The eight logo_ pairs begin here. They are spread through the rest of the clause in
            ' column order rather than grouped, and each is a SmallInt value with its own Int
            ' flag.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_logo_bill", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_bill", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_logo_bill", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_bill", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_logo_deliver", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_deliver", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_logo_deliver", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_deliver", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' The user_id flag lets a row whose user_id was DBNull when read be deleted, as long
            ' as the server column is still NULL.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_user_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "user_id", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_user_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "user_id", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_s_pass", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "s_pass", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            ' s_pass is sent as NChar, the Unicode fixed-length type, while the other text columns
            ' use VarChar. If the column is fixed-length, SQL Server stores the value padded with
            ' trailing spaces. The padded value is what the refresh SELECT writes back as the
            ' Original. Equality in SQL Server ignores trailing spaces, so "abc" and "abc  " still
            ' compare equal here.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_s_pass", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "s_pass", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' h_code and h_codes are separate Int pairs. If either parameter pointed at the other
            ' column, each would be compared against the other's stored value. Deletes could then
            ' be refused even when nothing has changed.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_h_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "h_code", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_h_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "h_code", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_h_codes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "h_codes", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_h_codes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "h_codes", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_logo_estim", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_estim", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_logo_estim", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_estim", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_logo_stamp", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_stamp", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_logo_stamp", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_stamp", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_y_honor_ur", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "y_honor_ur", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            ' TinyInt holds only 0 to 255, so y_honor_ur and y_honor_sh are narrower than the
            ' SmallInt flag columns around them. A row value such as 256 or -1 fails to convert
            ' when the parameter is bound, and the row is not written. The Insert and Update
            ' parameters for these columns use the same type.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_y_honor_ur", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "y_honor_ur", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' The y_honor_sh flag is Int, not TinyInt. The 0 or 1 it carries fits either type, and
            ' all 56 flags keep one type.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_y_honor_sh", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "y_honor_sh", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_y_honor_sh", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "y_honor_sh", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' logo_scale, logo_receipt, logo_payment and logo_invoice close the logo_ group. Their
            ' pairs have the same form as logo_bill's, a SmallInt value with an Int flag.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_logo_scale", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_scale", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_logo_scale", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_scale", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_logo_receipt", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_receipt", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_logo_receipt", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_receipt", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_logo_payment", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_payment", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_logo_payment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_payment", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_logo_invoice", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_invoice", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_logo_invoice", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_invoice", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' t2_code, t3_code, s2_code and s3_code are Int like T_CODE and S_CODE. Each is
            ' compared with its own Original and has its own flag.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_t2_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "t2_code", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_t2_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "t2_code", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_t3_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "t3_code", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_t3_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "t3_code", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_s2_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "s2_code", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_s2_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "s2_code", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' The last flag of the Delete command. Its value partner follows, and together they
            ' close the WHERE clause that begins with [cnst] = @Original_cnst.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_s3_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "s3_code", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            ' Last Delete parameter. Delete carries 1 Original key plus 56 pairs of IsNull flag
            ' and Original value, 113 in all, matching the 57 columns of the WHERE clause.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_s3_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "s3_code", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' The insert writes all 57 columns, including cnst. The key value must therefore be
            ' present in the DataRow before Update runs, since nothing in this statement creates
            ' one.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' Shares the connection with the other commands, so all the rows in one Update call go
            ' through a single connection.
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' Two statements in one batch: the INSERT, then a SELECT of the same row by @cnst. The
            ' adapter's default UpdatedRowSource copies the first returned record back into the
            ' DataRow, and AcceptChanges then makes those values the row's Original version. So
            ' the next update compares against what the server actually stored, after type
            ' rounding or padding, and not against what was typed in. cnst is supplied by the
            ' caller and not generated here. The re-read finds the row only when @cnst holds a
            ' non-null value, because "cnst = NULL" matches nothing.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [ralbeto].[Cn_kaisya] ([cnst], [name], [y_no], [adr1], [adr2], [tel], [fax], " & _
                "[uk_kbn], [ji_shimebi], [in_s_date], [in_e_date], [in_ss_date], [in_es_date], " & _
                "[in_sk_date], [seikyu_name], [u_date], [u_tanto], [SEND_TANTO], [RALBETO_ID], [PASSWORD], " & _
                "[MAIL], [WEB_KBN], [T_CODE], [S_CODE], [settle_mon], [us_kbn], [zei_uni], [tax_cal], " & _
                "[hasu], [seikyu_shimebi], [kaisyu_code], [kaisyu_date], [zei_uni_shiire], [tax_cal_shiire], " & _
                "[hasu_shiire], [payment_shimebi], [payment_code], [payment_date], [dt_stock_sta], " & _
                "[logo_bill], [logo_deliver], [user_id], [s_pass], [h_code], [h_codes], [logo_estim], " & _
                "[logo_stamp], [y_honor_ur], [y_honor_sh], [logo_scale], [logo_receipt], [logo_payment], " & _
                "[logo_invoice], [t2_code], [t3_code], [s2_code], [s3_code]) VALUES (@cnst, @name, @y_no, " & _
                "@adr1, @adr2, @tel, @fax, @uk_kbn, @ji_shimebi, @in_s_date, @in_e_date, @in_ss_date, " & _
                "@in_es_date, @in_sk_date, @seikyu_name, @u_date, @u_tanto, @SEND_TANTO, @RALBETO_ID, " & _
                "@PASSWORD, @MAIL, @WEB_KBN, @T_CODE, @S_CODE, @settle_mon, @us_kbn, @zei_uni, @tax_cal, " & _
                "@hasu, @seikyu_shimebi, @kaisyu_code, @kaisyu_date, @zei_uni_shiire, @tax_cal_shiire, " & _
                "@hasu_shiire, @payment_shimebi, @payment_code, @payment_date, @dt_stock_sta, @logo_bill, " & _
                "@logo_deliver, @user_id, @s_pass, @h_code, @h_codes, @logo_estim, @logo_stamp, " & _
                "@y_honor_ur, @y_honor_sh, @logo_scale, @logo_receipt, @logo_payment, @logo_invoice, " & _
                "@t2_code, @t3_code, @s2_code, @s3_code);" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SELECT cnst, name, y_no, adr1, " & _
                "adr2, tel, fax, uk_kbn, ji_shimebi, in_s_date, in_e_date, in_ss_date, in_es_date, " & _
                "in_sk_date, seikyu_name, u_date, u_tanto, SEND_TANTO, RALBETO_ID, PASSWORD, MAIL, WEB_KBN, " & _
                "T_CODE, S_CODE, settle_mon, us_kbn, zei_uni, tax_cal, hasu, seikyu_shimebi, " & _
                "kaisyu_code, kaisyu_date, zei_uni_shiire, tax_cal_shiire, hasu_shiire, payment_shimebi, " & _
                "payment_code, payment_date, dt_stock_sta, logo_bill, logo_deliver, user_id, s_pass, " & _
                "h_code, h_codes, logo_estim, logo_stamp, y_honor_ur, y_honor_sh, logo_scale, " & _
                "logo_receipt, logo_payment, logo_invoice, t2_code, t3_code, s2_code, s3_code " & _
                "FROM ralbeto.Cn_kaisya WHERE (cnst = @cnst) ORDER BY cnst"
            ' Text command carrying the INSERT and the SELECT in one round trip. The semicolon
            ' ends the INSERT; the CR LF after it is only a line break inside the batch.
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Insert parameters read the Current version only, because a newly added DataRow has
            ' no Original version to compare against. No IsNull flags are needed: a DBNull Current
            ' value is sent as SQL NULL and stored as NULL.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cnst", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cnst", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' @name takes the Current string. Because the INSERT names all 57 columns, a DBNull in
            ' the row is inserted as an explicit NULL. Any default the table defines for name is
            ' not applied, since a column default fills only columns that an INSERT leaves out.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "name", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' y_no goes in as given; nothing in this command trims it or checks its length. Under
            ' SqlClient's default session settings, the server refuses a string longer than the
            ' column with a truncation error. The Update then stops at this row unless
            ' ContinueUpdateOnError is set.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@y_no", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "y_no", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' Insert parameters carry no Original version and no IsNull flag, so nothing in this
            ' command looks at what is already on the server. If a row with the same cnst exists,
            ' the outcome depends on the table's own key or unique constraints, which this command
            ' does not consult.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@adr1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "adr1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@adr2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "adr2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tel", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tel", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fax", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fax", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' The adapter converts the row's uk_kbn value to SmallInt when it binds this
            ' parameter. A typed column of a wider integer type still works, as long as each value
            ' lies in SmallInt's range.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@uk_kbn", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "uk_kbn", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' @ji_shimebi is Int. Once the refresh and AcceptChanges run, the value inserted here
            ' becomes the row's Original. It is then what the next Update or Delete compares
            ' through @Original_ji_shimebi.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ji_shimebi", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ji_shimebi", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' A DateTime written here is rounded to the column's 1/300-second steps. Example:
            ' 10:00:00.001 is stored as 10:00:00.000, and 10:00:00.002 as 10:00:00.003. The SELECT
            ' that follows the INSERT brings the rounded value back into the row. Without it, the
            ' in-memory .001 would become the Original, and the next update's "[in_s_date] =
            ' @Original_in_s_date" would not match.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@in_s_date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "in_s_date", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' in_e_date goes in from Current, and a DBNull inserts NULL. After the refresh the
            ' Original is DBNull, so the next Update or Delete sends @IsNull_in_e_date = 1 for it.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@in_e_date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "in_e_date", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' Each in_ date is inserted from its own source column. A row can set in_ss_date and
            ' leave in_s_date DBNull, and the INSERT writes exactly that combination.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@in_ss_date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "in_ss_date", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@in_es_date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "in_es_date", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' Rounding can cross a day boundary. A time of 23:59:59.999 is stored as 00:00:00.000
            ' of the next day, because .999 lies .001 from the next whole second and .002 from
            ' .997. The refresh then puts the next-day value into the row, so in_sk_date can
            ' change its date on the way in.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@in_sk_date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "in_sk_date", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' seikyu_name is written independently of name. A new row may set one and leave the
            ' other DBNull, and the INSERT accepts both states.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@seikyu_name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "seikyu_name", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@u_date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "u_date", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@u_tanto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "u_tanto", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SEND_TANTO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SEND_TANTO", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RALBETO_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RALBETO_ID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PASSWORD", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PASSWORD", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MAIL", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MAIL", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WEB_KBN", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WEB_KBN", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' T_CODE and S_CODE go in exactly as the row holds them. The INSERT does not look them
            ' up anywhere, so whether they refer to anything else is left to the database's own
            ' constraints.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@T_CODE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "T_CODE", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@S_CODE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_CODE", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' settle_mon goes in as SmallInt. 0 is stored as 0 and DBNull as NULL, and the two
            ' stay distinct in every later concurrency check.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@settle_mon", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "settle_mon", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@us_kbn", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "us_kbn", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' zei_uni, tax_cal and hasu are written independently. This command links no rule
            ' between them, so whatever combination of values and DBNull the row holds is inserted
            ' as it is.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@zei_uni", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "zei_uni", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tax_cal", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tax_cal", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@hasu", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "hasu", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' Here seikyu_shimebi accepts any value in SmallInt's range. Which values are
            ' meaningful is not checked by this command; only the type's range applies.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@seikyu_shimebi", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "seikyu_shimebi", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@kaisyu_code", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "kaisyu_code", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' kaisyu_date is written as a number. A DBNull inserts NULL, and the value refreshed
            ' afterwards is the same number, since no rounding applies to SmallInt.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@kaisyu_date", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "kaisyu_date", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' The _shiire columns are written from their own source columns and are not copied
            ' from zei_uni, tax_cal or hasu. A new row must set them separately.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@zei_uni_shiire", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "zei_uni_shiire", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tax_cal_shiire", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tax_cal_shiire", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@hasu_shiire", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "hasu_shiire", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' payment_shimebi, payment_code and payment_date go in as SmallInt, as on Update and
            ' in the Delete checks. A value written here therefore compares later with no change
            ' of type.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@payment_shimebi", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "payment_shimebi", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@payment_code", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "payment_code", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@payment_date", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "payment_date", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' DateTime values are rounded to the nearest step of .000, .003 or .007 in each
            ' hundredth of a second. Example: 12:00:00.995 is stored as 12:00:00.997, and
            ' 12:00:00.994 as 12:00:00.993. The refresh carries the stored dt_stock_sta back into
            ' the row.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dt_stock_sta", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dt_stock_sta", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@logo_bill", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_bill", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@logo_deliver", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_deliver", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' @user_id is taken from the row like every other Int column. The INSERT supplies no
            ' value of its own for it, so a DBNull inserts NULL.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@user_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "user_id", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' Sent as NChar to match the Delete and Update parameters for s_pass. If this type
            ' differed from theirs, the value written and the value later compared could differ in
            ' padding or encoding.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@s_pass", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "s_pass", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' h_code and h_codes go in as Int from their own source columns. Their names differ by
            ' one letter, and each parameter name must match its placeholder in the VALUES list
            ' exactly.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@h_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "h_code", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@h_codes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "h_codes", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' logo_estim and logo_stamp go in as SmallInt, like the other six logo_ columns, and
            ' each may be DBNull in a new row.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@logo_estim", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_estim", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@logo_stamp", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_stamp", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' TinyInt, 0 to 255. A row value outside that range stops the insert at parameter
            ' binding, and the rows after it in the same Update call are not sent unless
            ' ContinueUpdateOnError is on.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@y_honor_ur", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "y_honor_ur", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' y_honor_sh is TinyInt, like y_honor_ur. If the typed column for it were a .NET Byte,
            ' its values would always lie within 0 to 255; a wider type can hold values that fail
            ' here.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@y_honor_sh", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "y_honor_sh", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@logo_scale", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_scale", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@logo_receipt", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_receipt", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@logo_payment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_payment", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@logo_invoice", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_invoice", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' t2_code, t3_code, s2_code and s3_code are inserted like T_CODE and S_CODE, as Int,
            ' and any of them may be DBNull in the row.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@t2_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "t2_code", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@t3_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "t3_code", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@s2_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "s2_code", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' Last Insert parameter. There is one per column, 57 in all, each named exactly like
            ' its "@" placeholder in the VALUES list.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@s3_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "s3_code", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' Update, like Delete, checks every column against its Original value. An edit to one
            ' field fails if any other field changed on the server after the read. Example: this
            ' row changes tel while another session changed logo_scale; the WHERE finds no row and
            ' the update is rejected.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' Same connection object as the Delete and Insert commands. All three run on whatever
            ' connection Me.Connection returned when this method ran.
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' The SET list writes cnst from @cnst (the Current value) while the WHERE clause finds
            ' the row by @Original_cnst, so this command can move a row to a new cnst. The
            ' trailing SELECT filters on @cnst, not @Original_cnst, so it reads the row back under
            ' its new key. Example: a row read with cnst 1 and edited to cnst 2 is matched by cnst
            ' = 1, rewritten as 2, and re-read by cnst = 2. If the re-read filtered on the old
            ' key, it would return nothing after a key change and the row would keep stale values.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [ralbeto].[Cn_kaisya] SET [cnst] = @cnst, [name] = @name, [y_no] = @y_no, " & _
                "[adr1] = @adr1, [adr2] = @adr2, [tel] = @tel, [fax] = @fax, [uk_kbn] = @uk_kbn, " & _
                "[ji_shimebi] = @ji_shimebi, [in_s_date] = @in_s_date, [in_e_date] = @in_e_date, " & _
                "[in_ss_date] = @in_ss_date, [in_es_date] = @in_es_date, [in_sk_date] = @in_sk_date, " & _
                "[seikyu_name] = @seikyu_name, [u_date] = @u_date, [u_tanto] = @u_tanto, " & _
                "[SEND_TANTO] = @SEND_TANTO, [RALBETO_ID] = @RALBETO_ID, [PASSWORD] = @PASSWORD, [MAIL] = @MAIL, " & _
                "[WEB_KBN] = @WEB_KBN, [T_CODE] = @T_CODE, [S_CODE] = @S_CODE, [settle_mon] = @settle_mon, " & _
                "[us_kbn] = @us_kbn, [zei_uni] = @zei_uni, [tax_cal] = @tax_cal, [hasu] = @hasu, " & _
                "[seikyu_shimebi] = @seikyu_shimebi, [kaisyu_code] = @kaisyu_code, [kaisyu_date] = @kaisyu_date, " & _
                "[zei_uni_shiire] = @zei_uni_shiire, [tax_cal_shiire] = @tax_cal_shiire, " & _
                "[hasu_shiire] = @hasu_shiire, [payment_shimebi] = @payment_shimebi, " & _
                "[payment_code] = @payment_code, [payment_date] = @payment_date, " & _
                "[dt_stock_sta] = @dt_stock_sta, [logo_bill] = @logo_bill, [logo_deliver] = @logo_deliver, " & _
                "[user_id] = @user_id, [s_pass] = @s_pass, [h_code] = @h_code, [h_codes] = @h_codes, " & _
                "[logo_estim] = @logo_estim, [logo_stamp] = @logo_stamp, [y_honor_ur] = @y_honor_ur, " & _
                "[y_honor_sh] = @y_honor_sh, [logo_scale] = @logo_scale, [logo_receipt] = @logo_receipt, " & _
                "[logo_payment] = @logo_payment, [logo_invoice] = @logo_invoice, [t2_code] = @t2_code, " & _
                "[t3_code] = @t3_code, [s2_code] = @s2_code, [s3_code] = @s3_code WHERE (([cnst] = @Original_cnst)" & _
                " AND ((@IsNull_name = 1 AND [name] IS NULL) OR ([name] = @Original_name))" & _
                " AND ((@IsNull_y_no = 1 AND [y_no] IS NULL) OR ([y_no] = @Original_y_no))" & _
                " AND ((@IsNull_adr1 = 1 AND [adr1] IS NULL) OR ([adr1] = @Original_adr1))" & _
                " AND ((@IsNull_adr2 = 1 AND [adr2] IS NULL) OR ([adr2] = @Original_adr2))" & _
                " AND ((@IsNull_tel = 1 AND [tel] IS NULL) OR ([tel] = @Original_tel))" & _
                " AND ((@IsNull_fax = 1 AND [fax] IS NULL) OR ([fax] = @Original_fax))" & _
                " AND ((@IsNull_uk_kbn = 1 AND [uk_kbn] IS NULL) OR ([uk_kbn] = @Original_uk_kbn))" & _
                " AND ((@IsNull_ji_shimebi = 1 AND [ji_shimebi] IS NULL) OR ([ji_shimebi] = @Original_ji_shimebi))" & _
                " AND ((@IsNull_in_s_date = 1 AND [in_s_date] IS NULL) OR ([in_s_date] = @Original_in_s_date))" & _
                " AND ((@IsNull_in_e_date = 1 AND [in_e_date] IS NULL) OR ([in_e_date] = @Original_in_e_date))" & _
                " AND ((@IsNull_in_ss_date = 1 AND [in_ss_date] IS NULL) OR ([in_ss_date] = @Original_in_ss_date))" & _
                " AND ((@IsNull_in_es_date = 1 AND [in_es_date] IS NULL) OR ([in_es_date] = @Original_in_es_date))" & _
                " AND ((@IsNull_in_sk_date = 1 AND [in_sk_date] IS NULL) OR ([in_sk_date] = @Original_in_sk_date))" & _
                " AND ((@IsNull_seikyu_name = 1 AND [seikyu_name] IS NULL) OR ([seikyu_name] = @Original_seikyu_name))" & _
                " AND ((@IsNull_u_date = 1 AND [u_date] IS NULL) OR ([u_date] = @Original_u_date))" & _
                " AND ((@IsNull_u_tanto = 1 AND [u_tanto] IS NULL) OR ([u_tanto] = @Original_u_tanto))" & _
                " AND ((@IsNull_SEND_TANTO = 1 AND [SEND_TANTO] IS NULL) OR ([SEND_TANTO] = @Original_SEND_TANTO))" & _
                " AND ((@IsNull_RALBETO_ID = 1 AND [RALBETO_ID] IS NULL) OR ([RALBETO_ID] = @Original_RALBETO_ID))" & _
                " AND ((@IsNull_PASSWORD = 1 AND [PASSWORD] IS NULL) OR ([PASSWORD] = @Original_PASSWORD))" & _
                " AND ((@IsNull_MAIL = 1 AND [MAIL] IS NULL) OR ([MAIL] = @Original_MAIL))" & _
                " AND ((@IsNull_WEB_KBN = 1 AND [WEB_KBN] IS NULL) OR ([WEB_KBN] = @Original_WEB_KBN))" & _
                " AND ((@IsNull_T_CODE = 1 AND [T_CODE] IS NULL) OR ([T_CODE] = @Original_T_CODE))" & _
                " AND ((@IsNull_S_CODE = 1 AND [S_CODE] IS NULL) OR ([S_CODE] = @Original_S_CODE))" & _
                " AND ((@IsNull_settle_mon = 1 AND [settle_mon] IS NULL) OR ([settle_mon] = @Original_settle_mon))" & _
                " AND ((@IsNull_us_kbn = 1 AND [us_kbn] IS NULL) OR ([us_kbn] = @Original_us_kbn))" & _
                " AND ((@IsNull_zei_uni = 1 AND [zei_uni] IS NULL) OR ([zei_uni] = @Original_zei_uni))" & _
                " AND ((@IsNull_tax_cal = 1 AND [tax_cal] IS NULL) OR ([tax_cal] = @Original_tax_cal))" & _
                " AND ((@IsNull_hasu = 1 AND [hasu] IS NULL) OR ([hasu] = @Original_hasu))" & _
                " AND ((@IsNull_seikyu_shimebi = 1 AND [seikyu_shimebi] IS NULL) OR ([seikyu_shimebi] = @Original_seikyu_shimebi))" & _
                " AND ((@IsNull_kaisyu_code = 1 AND [kaisyu_code] IS NULL) OR ([kaisyu_code] = @Original_kaisyu_code))" & _
                " AND ((@IsNull_kaisyu_date = 1 AND [kaisyu_date] IS NULL) OR ([kaisyu_date] = @Original_kaisyu_date))" & _
                " AND ((@IsNull_zei_uni_shiire = 1 AND [zei_uni_shiire] IS NULL) OR ([zei_uni_shiire] = @Original_zei_uni_shiire))" & _
                " AND ((@IsNull_tax_cal_shiire = 1 AND [tax_cal_shiire] IS NULL) OR ([tax_cal_shiire] = @Original_tax_cal_shiire))" & _
                " AND ((@IsNull_hasu_shiire = 1 AND [hasu_shiire] IS NULL) OR ([hasu_shiire] = @Original_hasu_shiire))" & _
                " AND ((@IsNull_payment_shimebi = 1 AND [payment_shimebi] IS NULL) OR ([payment_shimebi] = @Original_payment_shimebi))" & _
                " AND ((@IsNull_payment_code = 1 AND [payment_code] IS NULL) OR ([payment_code] = @Original_payment_code))" & _
                " AND ((@IsNull_payment_date = 1 AND [payment_date] IS NULL) OR ([payment_date] = @Original_payment_date))" & _
                " AND ((@IsNull_dt_stock_sta = 1 AND [dt_stock_sta] IS NULL) OR ([dt_stock_sta] = @Original_dt_stock_sta))" & _
                " AND ((@IsNull_logo_bill = 1 AND [logo_bill] IS NULL) OR ([logo_bill] = @Original_logo_bill))" & _
                " AND ((@IsNull_logo_deliver = 1 AND [logo_deliver] IS NULL) OR ([logo_deliver] = @Original_logo_deliver))" & _
                " AND ((@IsNull_user_id = 1 AND [user_id] IS NULL) OR ([user_id] = @Original_user_id))" & _
                " AND ((@IsNull_s_pass = 1 AND [s_pass] IS NULL) OR ([s_pass] = @Original_s_pass))" & _
                " AND ((@IsNull_h_code = 1 AND [h_code] IS NULL) OR ([h_code] = @Original_h_code))" & _
                " AND ((@IsNull_h_codes = 1 AND [h_codes] IS NULL) OR ([h_codes] = @Original_h_codes))" & _
                " AND ((@IsNull_logo_estim = 1 AND [logo_estim] IS NULL) OR ([logo_estim] = @Original_logo_estim))" & _
                " AND ((@IsNull_logo_stamp = 1 AND [logo_stamp] IS NULL) OR ([logo_stamp] = @Original_logo_stamp))" & _
                " AND ((@IsNull_y_honor_ur = 1 AND [y_honor_ur] IS NULL) OR ([y_honor_ur] = @Original_y_honor_ur))" & _
                " AND ((@IsNull_y_honor_sh = 1 AND [y_honor_sh] IS NULL) OR ([y_honor_sh] = @Original_y_honor_sh))" & _
                " AND ((@IsNull_logo_scale = 1 AND [logo_scale] IS NULL) OR ([logo_scale] = @Original_logo_scale))" & _
                " AND ((@IsNull_logo_receipt = 1 AND [logo_receipt] IS NULL) OR ([logo_receipt] = @Original_logo_receipt))" & _
                " AND ((@IsNull_logo_payment = 1 AND [logo_payment] IS NULL) OR ([logo_payment] = @Original_logo_payment))" & _
                " AND ((@IsNull_logo_invoice = 1 AND [logo_invoice] IS NULL) OR ([logo_invoice] = @Original_logo_invoice))" & _
                " AND ((@IsNull_t2_code = 1 AND [t2_code] IS NULL) OR ([t2_code] = @Original_t2_code))" & _
                " AND ((@IsNull_t3_code = 1 AND [t3_code] IS NULL) OR ([t3_code] = @Original_t3_code))" & _
                " AND ((@IsNull_s2_code = 1 AND [s2_code] IS NULL) OR ([s2_code] = @Original_s2_code))" & _
                " AND ((@IsNull_s3_code = 1 AND [s3_code] IS NULL) OR ([s3_code] = @Original_s3_code)));" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SELECT cnst, name, y_no, adr1, " & _
                "adr2, tel, fax, uk_kbn, ji_shimebi, in_s_date, in_e_date, in_ss_date, in_es_date, " & _
                "in_sk_date, seikyu_name, u_date, u_tanto, SEND_TANTO, RALBETO_ID, PASSWORD, MAIL, WEB_KBN, " & _
                "T_CODE, S_CODE, settle_mon, us_kbn, zei_uni, tax_cal, hasu, seikyu_shimebi, " & _
                "kaisyu_code, kaisyu_date, zei_uni_shiire, tax_cal_shiire, hasu_shiire, payment_shimebi, " & _
                "payment_code, payment_date, dt_stock_sta, logo_bill, logo_deliver, user_id, s_pass, " & _
                "h_code, h_codes, logo_estim, logo_stamp, y_honor_ur, y_honor_sh, logo_scale, " & _
                "logo_receipt, logo_payment, logo_invoice, t2_code, t3_code, s2_code, s3_code " & _
                "FROM ralbeto.Cn_kaisya WHERE (cnst = @cnst) ORDER BY cnst"
            ' Text command, run as a batch: the UPDATE, then the SELECT that refreshes the row.
            ' The affected-row count that decides success comes from the UPDATE alone. A SELECT
            ' does not add to RecordsAffected, so a blocked update still reports 0 and fails.
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' The SET values read DataRowVersion.Current, the edited values. SqlClient binds
            ' parameters by name, so their order in this collection does not have to follow the
            ' statement text. But every "@name" in the text needs exactly one parameter of that
            ' name here, or the server rejects the batch with an undeclared-variable error.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cnst", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cnst", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' Every column in the SET is rewritten, whether it changed or not. If only tel was
            ' edited, name is written back with its own unchanged Current value. The statement
            ' cannot leave out columns according to which fields changed.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "name", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@y_no", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "y_no", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' Worked case: adr1 read as "A" and edited to "B". The WHERE needs [adr1] = 'A' with
            ' every other column matching, and the SET writes 'B'. If another session had already
            ' made the same edit, the server holds 'B' and the WHERE fails. This update is then
            ' refused even though the result would have been the same.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@adr1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "adr1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@adr2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "adr2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' Setting tel to DBNull in the row writes NULL here. After the refresh and
            ' AcceptChanges the Original tel is DBNull, so the next Update sends @IsNull_tel = 1
            ' and matches only while tel stays NULL.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tel", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tel", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fax", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fax", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' A row whose RowState is Modified is sent even if every Current value equals its
            ' Original. The UPDATE then matches, rewrites the same values and counts 1 row, so
            ' Update succeeds for such a row.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@uk_kbn", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "uk_kbn", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' Int to match the Delete and Original parameters for ji_shimebi. If this were
            ' SmallInt like the neighbouring day columns, values above 32,767 could be read but
            ' not written back.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ji_shimebi", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ji_shimebi", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' DateTime values written here are rounded to 1/300 second. The SELECT after the
            ' UPDATE puts the rounded value into the row, so the next comparison uses what was
            ' stored.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@in_s_date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "in_s_date", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@in_e_date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "in_e_date", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' The in_ dates are written from Current and checked against Original in the same
            ' statement. A date the caller changed is compared at its old value and written at its
            ' new one.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@in_ss_date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "in_ss_date", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@in_es_date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "in_es_date", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@in_sk_date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "in_sk_date", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@seikyu_name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "seikyu_name", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' @u_date writes whatever the row holds; the batch does not stamp the time itself. An
            ' edit that leaves u_date alone writes the old u_date back.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@u_date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "u_date", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' u_tanto in the SET is written from Current whether or not the caller changed it. An
            ' edit elsewhere in the row leaves u_tanto at its read value unless the caller sets it
            ' too.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@u_tanto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "u_tanto", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SEND_TANTO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SEND_TANTO", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RALBETO_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RALBETO_ID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PASSWORD", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PASSWORD", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MAIL", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MAIL", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WEB_KBN", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WEB_KBN", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@T_CODE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "T_CODE", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@S_CODE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_CODE", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@settle_mon", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "settle_mon", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@us_kbn", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "us_kbn", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@zei_uni", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "zei_uni", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' tax_cal and tax_cal_shiire are written from their own source columns. This command
            ' never copies one into the other.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tax_cal", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tax_cal", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@hasu", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "hasu", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@seikyu_shimebi", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "seikyu_shimebi", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@kaisyu_code", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "kaisyu_code", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@kaisyu_date", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "kaisyu_date", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@zei_uni_shiire", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "zei_uni_shiire", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tax_cal_shiire", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tax_cal_shiire", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@hasu_shiire", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "hasu_shiire", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@payment_shimebi", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "payment_shimebi", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@payment_code", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "payment_code", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@payment_date", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "payment_date", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dt_stock_sta", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dt_stock_sta", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@logo_bill", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_bill", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@logo_deliver", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_deliver", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' If the server's user_id changed after the read, the check on @Original_user_id fails
            ' and the UPDATE writes nothing. An old user_id held in the row therefore cannot
            ' overwrite a newer one.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@user_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "user_id", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' Same NChar type as the Insert and Original parameters for s_pass. Changing one of
            ' the three alone can make the just-written value fail the next comparison.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@s_pass", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "s_pass", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@h_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "h_code", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@h_codes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "h_codes", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@logo_estim", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_estim", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@logo_stamp", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_stamp", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' TinyInt as in the Insert and Delete parameters. A value written here outside 0 to
            ' 255 fails before the UPDATE runs, so no partial write happens.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@y_honor_ur", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "y_honor_ur", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@y_honor_sh", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "y_honor_sh", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@logo_scale", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_scale", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@logo_receipt", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_receipt", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@logo_payment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_payment", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' logo_invoice is the last of the eight logo_ columns in the SET. All eight are
            ' SmallInt here, as they are in the WHERE.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@logo_invoice", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_invoice", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@t2_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "t2_code", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@t3_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "t3_code", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@s2_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "s2_code", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@s3_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "s3_code", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' From here on the parameters feed the WHERE clause and read the Original version, the
            ' values as last read or last accepted. Those before this point read Current, the
            ' values being written. Mixing the versions up would either write the old values back
            ' or compare against the new ones, and the second case always reports 0 rows for a
            ' changed row.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_cnst", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cnst", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' The WHERE parameters from here repeat the Delete command's pairs name for name, type
            ' for type and version for version. A change to one list needs the same change in the
            ' other, or updates and deletes would test the row differently.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_name", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "name", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            ' Worked case of a refused update: name was read as "A" and edited to "B", while
            ' another session changed it to "C". The WHERE compares [name] = 'A' against 'C' and
            ' matches nothing, so the batch writes nothing. The server keeps "C", and the row
            ' keeps "B" as its Current value.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "name", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_y_no", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "y_no", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_y_no", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "y_no", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_adr1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "adr1", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_adr1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "adr1", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_adr2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "adr2", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_adr2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "adr2", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' Original tel DBNull and Current "03": the flag is 1, @Original_tel is NULL, and the
            ' SET writes '03'. The WHERE holds only while tel is still NULL on the server, so a
            ' number filled in meanwhile by someone else is not overwritten.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tel", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tel", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tel", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tel", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fax", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fax", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fax", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fax", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' The Original uk_kbn pair. The update matches on what was read, not on what is being
            ' written: an edit of uk_kbn from 1 to 2 needs the server to still hold 1.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_uk_kbn", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "uk_kbn", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_uk_kbn", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "uk_kbn", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ji_shimebi", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ji_shimebi", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            ' Original ji_shimebi, Int like its Current parameter. Both must share the column's
            ' type for the equality to hold without conversion surprises.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ji_shimebi", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ji_shimebi", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_in_s_date", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "in_s_date", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            ' The Original date came from the server or from the last refresh. It is already on
            ' the 1/300-second grid and matches exactly.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_in_s_date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "in_s_date", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' The four remaining in_ date pairs follow the in_s_date pair, each with its own flag.
            ' A NULL in one date and a value in another are checked independently.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_in_e_date", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "in_e_date", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_in_e_date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "in_e_date", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_in_ss_date", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "in_ss_date", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_in_ss_date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "in_ss_date", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_in_es_date", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "in_es_date", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_in_es_date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "in_es_date", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_in_sk_date", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "in_sk_date", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_in_sk_date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "in_sk_date", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' seikyu_name and name are compared separately. Because the UPDATE is a single
            ' statement, a refusal caused by either one leaves every column of the row unwritten,
            ' not just the one that conflicted.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_seikyu_name", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "seikyu_name", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_seikyu_name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "seikyu_name", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' Only the Original u_date reaches the WHERE. Setting a new u_date in the row before
            ' Update changes the SET value but not the check, which still expects the u_date that
            ' was read.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_u_date", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "u_date", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_u_date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "u_date", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_u_tanto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "u_tanto", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_u_tanto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "u_tanto", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SEND_TANTO", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SEND_TANTO", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SEND_TANTO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SEND_TANTO", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RALBETO_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RALBETO_ID", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RALBETO_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RALBETO_ID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' The Original PASSWORD is compared like any other text column. A change to it on the
            ' server since the read refuses this update, as a change to any other column would.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PASSWORD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PASSWORD", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PASSWORD", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PASSWORD", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MAIL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MAIL", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MAIL", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MAIL", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_WEB_KBN", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WEB_KBN", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_WEB_KBN", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WEB_KBN", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_T_CODE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "T_CODE", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_T_CODE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "T_CODE", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_S_CODE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_CODE", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_S_CODE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "S_CODE", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_settle_mon", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "settle_mon", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_settle_mon", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "settle_mon", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_us_kbn", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "us_kbn", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_us_kbn", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "us_kbn", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_zei_uni", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "zei_uni", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_zei_uni", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "zei_uni", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tax_cal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tax_cal", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tax_cal", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tax_cal", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_hasu", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "hasu", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_hasu", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "hasu", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' The Original seikyu_shimebi pair is SmallInt, like its SET value. A value read from
            ' the server is already within that range and binds without error.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_seikyu_shimebi", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "seikyu_shimebi", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_seikyu_shimebi", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "seikyu_shimebi", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_kaisyu_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "kaisyu_code", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_kaisyu_code", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "kaisyu_code", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_kaisyu_date", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "kaisyu_date", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_kaisyu_date", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "kaisyu_date", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' The _shiire Original pairs are compared separately from zei_uni, tax_cal and hasu. A
            ' change on the server to any column in either set refuses the update.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_zei_uni_shiire", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "zei_uni_shiire", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_zei_uni_shiire", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "zei_uni_shiire", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_tax_cal_shiire", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tax_cal_shiire", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_tax_cal_shiire", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "tax_cal_shiire", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_hasu_shiire", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "hasu_shiire", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_hasu_shiire", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "hasu_shiire", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_payment_shimebi", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "payment_shimebi", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_payment_shimebi", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "payment_shimebi", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_payment_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "payment_code", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_payment_code", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "payment_code", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_payment_date", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "payment_date", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_payment_date", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "payment_date", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_dt_stock_sta", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dt_stock_sta", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_dt_stock_sta", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dt_stock_sta", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_logo_bill", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_bill", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_logo_bill", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_bill", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_logo_deliver", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_deliver", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_logo_deliver", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_deliver", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_user_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "user_id", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_user_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "user_id", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' @IsNull_s_pass is 1 when the value of s_pass read from the server was DBNull. The
            ' update then matches only while s_pass is still NULL on the server, even if the row
            ' is setting a new s_pass in the SET.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_s_pass", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "s_pass", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            ' The Original s_pass is the value read back from the server, including any padding.
            ' With trailing spaces ignored in "=", it still matches the stored value.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_s_pass", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "s_pass", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_h_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "h_code", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_h_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "h_code", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_h_codes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "h_codes", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_h_codes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "h_codes", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_logo_estim", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_estim", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_logo_estim", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_estim", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_logo_stamp", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_stamp", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_logo_stamp", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_stamp", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' An Original y_honor_ur read from the server already lies within 0 to 255 and binds
            ' without error. The range matters mainly for the Current value being written.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_y_honor_ur", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "y_honor_ur", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_y_honor_ur", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "y_honor_ur", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_y_honor_sh", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "y_honor_sh", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_y_honor_sh", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "y_honor_sh", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' The logo_scale, logo_receipt, logo_payment and logo_invoice pairs close the logo_
            ' checks. Like the other four, each is a SmallInt value with an Int flag.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_logo_scale", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_scale", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_logo_scale", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_scale", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_logo_receipt", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_receipt", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_logo_receipt", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_receipt", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_logo_payment", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_payment", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_logo_payment", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_payment", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_logo_invoice", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_invoice", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_logo_invoice", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "logo_invoice", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' The t2_code, t3_code, s2_code and s3_code pairs are the last four of the WHERE. All
            ' are Int, and each value has its own flag.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_t2_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "t2_code", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_t2_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "t2_code", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_t3_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "t3_code", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_t3_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "t3_code", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_s2_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "s2_code", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_s2_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "s2_code", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' The last flag of the Update command. Its Original partner closes the WHERE. The
            ' SELECT after it in the batch filters on @cnst, which was bound from the Current
            ' version at the start of this list.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_s3_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "s3_code", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            ' Last Original parameter. Update sends 57 Current values, 1 Original key, 56 IsNull
            ' flags and 56 Original values, 170 parameters in all. Each must match a placeholder
            ' name in the UPDATE text.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_s3_code", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "s3_code", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        End Sub
        
    End Class
    
End Namespace
