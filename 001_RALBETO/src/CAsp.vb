' Static lookups that turn numeric keys, EDI numbers, names and addresses into field values or
' code and name pairs from the master tables, using typed table adapters from the dsAspData,
' dsSanpaiWEB and dsAspCombo data sets. Each Get function runs one query and reads the first row,
' or insists on exactly one. It picks a column by a selector number and returns a string, using ""
' (or "0" for some flags) when the row or value is missing. The Jwnet procedures reset their ByRef
' outputs to "", then try queries from strict to loose; some fall back to the Get*EdiToData
' functions or call each other recursively. No state is kept between calls, since every query
' creates and disposes its own adapter and result table.
Imports RALBETO.dsAspData

''' <summary>
''' Every member is Shared, so callers use the class name directly and no instance carries data from
''' one lookup to the next.
''' </summary>
Public Class CAsp

    ''' <summary>
    ''' GetM01 の取得項目（CWebUtl の ASP_M01_* に続く番号）
    ''' </summary>
    Public Enum CNS_M01 As Integer
        ''' <summary>
        ''' GetM01 tests this member by name in its Select, so changing the value changes the
        ''' selector number callers must pass to read jw_news.
        ''' </summary>
        jw_news = 26        ' 個別建廃フラグ
    End Enum

    ''' <summary>
    ''' GetM06 の取得項目（CWebUtl の ASP_M06_CO / ASP_M06_SH と同じ番号）
    ''' </summary>
    Public Enum CNS_M06 As Integer
        ''' <summary>
        ''' GetM06 tests the literals 31 and 32 rather than these members, so a change here must be
        ''' made there as well, or callers using the enum get "".
        ''' </summary>
        jw_cocode = 31      ' 会社コード（co_code1）
        jw_shisetuno = 32   ' 施設番号（sh_code1）
    End Enum

    ''' <summary>
    ''' Looks up one m01 row by iHcd and returns the column chosen by iKbn as text. Text columns
    ''' give "" when null. The flag selectors 23 to 26 give "0" instead, so their result can always
    ''' be parsed as a number. A missing row, or a selector not listed, gives "". For example, iKbn
    ''' 22 gives "" here, although GetM01EdiToData uses 22 for EDI_PASS.
    ''' </summary>
    Public Shared Function GetM01( _
                                  ByVal iHcd As Integer, _
                                  ByVal iKbn As Integer _
                                  ) As String

        '   荷主マスタを検索する

        Dim rsAsp As m01DataTable = Nothing
        Dim sRet As String = ""

        ' Preset because the empty-result GoTo skips the assignment after the Select, and the
        ' function must still return an empty string on that path.
        GetM01 = ""

        Using tAsp As New dsAspDataTableAdapters.m01TableAdapter

            '   荷主マスタ検索

            rsAsp = tAsp.GetDataByKey(iHcd)

            ' Leaving the Using block by GoTo still disposes the adapter, since Using disposes on
            ' any exit. The result table is then disposed at S_Exit.
            If rsAsp.Count = 0 Then GoTo S_Exit

            ' Only row 0 is read. If the key query returned more than one row, the others are
            ' ignored without any check.
            Select Case iKbn
                Case 2     '  Name 
                    If rsAsp(0).IsnameNull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).name
                    End If
                Case 3     '  住所１
                    If rsAsp(0).Isadr1Null Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).adr1
                    End If
                Case 4     '  住所２
                    If rsAsp(0).Isadr2Null Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).adr2
                    End If
                Case 5     '  郵便番号
                    If rsAsp(0).Isy_noNull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).y_no
                    End If
                Case 6     '  電話番号
                    If rsAsp(0).IstelNull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).tel
                    End If
                Case 21     ' EDI取引先コード
                    If rsAsp(0).IsEDI_NONull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).EDI_NO
                    End If
                Case 23     ' EDI取引先代理フラグ
                    If rsAsp(0).IsDAIRINull Then
                        sRet = "0"
                    Else
                        ' DAIRI is passed through CInt before ToString, so the text is the integer
                        ' form of the value rather than the column type's own string form. TYOKU
                        ' below is treated the same way.
                        sRet = CInt(rsAsp(0).DAIRI).ToString
                    End If
                Case 24     ' EDI取引先直行フラグ
                    If rsAsp(0).IsTYOKUNull Then
                        sRet = "0"
                    Else
                        sRet = CInt(rsAsp(0).TYOKU).ToString
                    End If
                Case 25     ' EDI授受置場区分
                    If rsAsp(0).Ismani_kbnNull Then
                        sRet = "0"
                    Else
                        ' mani_kbn is turned to text directly, without CInt, unlike the two flags
                        ' above. A null still becomes "0".
                        sRet = rsAsp(0).mani_kbn.ToString
                    End If
                Case CNS_M01.jw_news     ' 個別建廃フラグ
                    ' jw_news is read by column name instead of through a typed property, so the
                    ' name is resolved at run time when this case executes.
                    If rsAsp(0).IsNull("jw_news") Then
                        sRet = "0"
                    Else
                        sRet = CInt(rsAsp(0)("jw_news")).ToString
                    End If
                Case Else
                    sRet = ""
            End Select

            GetM01 = sRet
        End Using

S_Exit:
        ' Reached both after the Select and from the empty-result GoTo, so the result table is
        ' disposed on both paths.
        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Function

    ''' <summary>
    ''' Follows the same pattern as GetM01, keyed by the pair (iHcd, iJcd). Only selectors 2 to 6
    ''' are served, the name, two address lines, postal code and phone, each "" when null. Every
    ''' other selector, or a missing row, returns "".
    ''' </summary>
    Public Shared Function GetM02( _
                                  ByVal iHcd As Integer, _
                                  ByVal iJcd As Integer, _
                                  ByVal iKbn As Integer _
                                  ) As String

        '   荷主マスタ（事業所）を検索する

        Dim rsAsp As m02DataTable = Nothing
        Dim sRet As String = ""

        GetM02 = ""

        Using tAsp As New dsAspDataTableAdapters.m02TableAdapter

            '   荷主マスタ（事業所）検索

            rsAsp = tAsp.GetDataByKey(iHcd, iJcd)

            ' No rows for the pair sends control straight to the disposal at S_Exit, with the
            ' return value still "".
            If rsAsp.Count = 0 Then GoTo S_Exit

            Select Case iKbn
                Case 2     '  Name 
                    If rsAsp(0).IsnameNull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).name
                    End If
                Case 3     '  住所１
                    If rsAsp(0).Isadr1Null Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).adr1
                    End If
                Case 4     '  住所２
                    If rsAsp(0).Isadr2Null Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).adr2
                    End If
                Case 5     '  郵便番号
                    If rsAsp(0).Isy_noNull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).y_no
                    End If
                Case 6     '  電話番号
                    If rsAsp(0).IstelNull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).tel
                    End If
                Case Else
                    sRet = ""
            End Select

            GetM02 = sRet
        End Using

S_Exit:
        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Function

    ''' <summary>
    ''' Keyed by iTcd alone. Besides selectors 2 to 6 it serves 21 (EDI_NO) and 11 (jisha_hannyu).
    ''' Both give "" for null, not "0" as GetM01's flag selectors do.
    ''' </summary>
    Public Shared Function GetM03( _
                                  ByVal iTcd As Integer, _
                                  ByVal iKbn As Integer _
                                  ) As String

        '   運搬業者マスタを検索する

        Dim rsAsp As m03DataTable = Nothing
        Dim sRet As String = ""

        GetM03 = ""

        Using tAsp As New dsAspDataTableAdapters.m03TableAdapter

            '   運搬業者マスタ検索

            rsAsp = tAsp.GetDataByKey(iTcd)

            If rsAsp.Count = 0 Then GoTo S_Exit

            Select Case iKbn
                Case 2     '  Name 
                    If rsAsp(0).IsnameNull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).name
                    End If
                Case 3     '  住所１
                    If rsAsp(0).Isadr1Null Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).adr1
                    End If
                Case 4     '  住所２
                    If rsAsp(0).Isadr2Null Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).adr2
                    End If
                Case 5     '  郵便番号
                    If rsAsp(0).Isy_noNull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).y_no
                    End If
                Case 6     '  電話番号
                    If rsAsp(0).IstelNull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).tel
                    End If
                Case 21     ' EDI取引先コード
                    If rsAsp(0).IsEDI_NONull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).EDI_NO
                    End If
                Case 11     ' 自社(なし)配送
                    If rsAsp(0).Isjisha_hannyuNull Then
                        sRet = ""
                    Else
                        ' jisha_hannyu is converted with ToString, so a stored value comes back in
                        ' its default string form and a null comes back as "".
                        sRet = rsAsp(0).jisha_hannyu.ToString
                    End If
                Case Else
                    sRet = ""
            End Select

            GetM03 = sRet
        End Using

S_Exit:
        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Function

    ''' <summary>
    ''' Keyed by (iTcd, iJcd). Only selectors 2 to 6 are served, with "" for a null, a missing row
    ''' or any other selector.
    ''' </summary>
    Public Shared Function GetM04( _
                                  ByVal iTcd As Integer, _
                                  ByVal iJcd As Integer, _
                                  ByVal iKbn As Integer _
                                  ) As String

        '   運搬業者マスタ（事業所）を検索する

        Dim rsAsp As m04DataTable = Nothing
        Dim sRet As String = ""

        GetM04 = ""

        Using tAsp As New dsAspDataTableAdapters.m04TableAdapter

            '   運搬業者マスタ（事業所）検索

            rsAsp = tAsp.GetDataByKey(iTcd, iJcd)

            If rsAsp.Count = 0 Then GoTo S_Exit

            Select Case iKbn
                Case 2     '  Name 
                    If rsAsp(0).IsnameNull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).name
                    End If
                Case 3     '  住所１
                    If rsAsp(0).Isadr1Null Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).adr1
                    End If
                Case 4     '  住所２
                    If rsAsp(0).Isadr2Null Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).adr2
                    End If
                Case 5     '  郵便番号
                    If rsAsp(0).Isy_noNull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).y_no
                    End If
                Case 6     '  電話番号
                    If rsAsp(0).IstelNull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).tel
                    End If
                Case Else
                    sRet = ""
            End Select

            GetM04 = sRet
        End Using

S_Exit:
        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Function

    ''' <summary>
    ''' Keyed by iScd alone. It serves the same five selectors, 2 to 6, as GetM04 and nothing more.
    ''' An unknown selector or an absent row gives "".
    ''' </summary>
    Public Shared Function GetM05( _
                                  ByVal iScd As Integer, _
                                  ByVal iKbn As Integer _
                                  ) As String

        '   処分業者マスタを検索する

        Dim rsAsp As m05DataTable = Nothing
        Dim sRet As String = ""

        GetM05 = ""

        Using tAsp As New dsAspDataTableAdapters.m05TableAdapter

            '   処分業者マスタ検索

            rsAsp = tAsp.GetDataByKey(iScd)

            If rsAsp.Count = 0 Then GoTo S_Exit

            Select Case iKbn
                Case 2     '  Name 
                    If rsAsp(0).IsnameNull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).name
                    End If
                Case 3     '  住所１
                    If rsAsp(0).Isadr1Null Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).adr1
                    End If
                Case 4     '  住所２
                    If rsAsp(0).Isadr2Null Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).adr2
                    End If
                Case 5     '  郵便番号
                    If rsAsp(0).Isy_noNull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).y_no
                    End If
                Case 6     '  電話番号
                    If rsAsp(0).IstelNull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).tel
                    End If
                Case Else
                    sRet = ""
            End Select

            GetM05 = sRet
        End Using

S_Exit:
        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Function

    ''' <summary>
    ''' Keyed by (iScd, iJcd). It adds 21 (EDI_NO), 11 (jisha_shobun) and 31 and 32 (co_code1,
    ''' sh_code1) to the usual 2 to 6. Every null, including the numeric ones, gives "".
    ''' </summary>
    Public Shared Function GetM06( _
                                  ByVal iScd As Integer, _
                                  ByVal iJcd As Integer, _
                                  ByVal iKbn As Integer _
                                  ) As String

        '   処分業者マスタ（事業所）を検索する

        Dim rsAsp As m06DataTable = Nothing
        Dim sRet As String = ""

        GetM06 = ""

        Using tAsp As New dsAspDataTableAdapters.m06TableAdapter

            '   処分業者マスタ（事業所）検索

            rsAsp = tAsp.GetDataByKey(iScd, iJcd)

            If rsAsp.Count = 0 Then GoTo S_Exit

            Select Case iKbn
                Case 2     '  Name 
                    If rsAsp(0).IsnameNull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).name
                    End If
                Case 3     '  住所１
                    If rsAsp(0).Isadr1Null Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).adr1
                    End If
                Case 4     '  住所２
                    If rsAsp(0).Isadr2Null Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).adr2
                    End If
                Case 5     '  郵便番号
                    If rsAsp(0).Isy_noNull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).y_no
                    End If
                Case 6     '  電話番号
                    If rsAsp(0).IstelNull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).tel
                    End If
                Case 21     ' EDI取引先コード
                    If rsAsp(0).IsEDI_NONull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).EDI_NO
                    End If
                ' The selector 11 here reads jisha_shobun, while GetM03 uses 11 for jisha_hannyu.
                ' The same number picks a different column depending on which function is called.
                Case 11     ' 自社(なし)処分
                    If rsAsp(0).Isjisha_shobunNull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).jisha_shobun.ToString
                    End If
                ' These literals match the CNS_M06 values. If the enum changes, these must change
                ' with it, or callers passing the enum receive "".
                Case 31     ' m01で契約している場合の会社コード
                    If rsAsp(0).Isco_code1Null Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).co_code1.ToString
                    End If
                Case 32     ' m01で契約している場合のセンターコード
                    If rsAsp(0).Issh_code1Null Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).sh_code1.ToString
                    End If

                Case Else
                    sRet = ""
            End Select

            GetM06 = sRet
        End Using

S_Exit:
        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Function

    ''' <summary>
    ''' Keyed by iKcd. Only selector 1, the name, is served. Note that numbering starts at 1 here,
    ''' while the GetM01 family uses 2 for the name.
    ''' </summary>
    Public Shared Function GetM101( _
                                  ByVal iKcd As Integer, _
                                  ByVal iKbn As Integer _
                                  ) As String

        '   品名基本マスタを検索する

        Dim rsAsp As m101DataTable = Nothing
        Dim sRet As String = ""

        GetM101 = ""

        Using tAsp As New dsAspDataTableAdapters.m101TableAdapter

            '   品名基本マスタ検索

            rsAsp = tAsp.GetDataByKey(iKcd)

            If rsAsp.Count = 0 Then GoTo S_Exit

            Select Case iKbn
                Case 1               '  Name 
                    If rsAsp(0).IsnameNull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).name
                    End If
                Case Else
                    sRet = ""
            End Select

            GetM101 = sRet
        End Using

S_Exit:
        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Function

    ''' <summary>
    ''' Keyed by (iKcd, iNcd). Selector 1 returns name and 21 returns EDI_NAME, each "" when null.
    ''' </summary>
    Public Shared Function GetM102( _
                                  ByVal iKcd As Integer, _
                                  ByVal iNcd As Integer, _
                                  ByVal iKbn As Integer _
                                  ) As String

        '   品名マスタを検索する

        Dim rsAsp As m102DataTable = Nothing
        Dim sRet As String = ""

        GetM102 = ""

        Using tAsp As New dsAspDataTableAdapters.m102TableAdapter

            '   品名マスタ検索
            rsAsp = tAsp.GetDataByKey(iKcd, iNcd)
            If rsAsp.Count = 0 Then
                GoTo S_Exit
            End If

            Select Case iKbn
                Case 1               '  name
                    If rsAsp(0).IsnameNull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).name
                    End If
                Case 21     ' EDI品名
                    If rsAsp(0).IsEDI_NAMENull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).EDI_NAME
                    End If
                Case Else
                    sRet = ""
            End Select

            GetM102 = sRet
        End Using

S_Exit:
        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Function

    ''' <summary>
    ''' Returns name, mkind_code or kind_code for selectors 1 to 3 from the first row found by
    ''' GetDataByKind. These columns are read without null checks. If a typed property meets a
    ''' DBNull, it throws instead of yielding "".
    ''' </summary>
    Public Shared Function GetM10( _
                                  ByVal iKind As Integer, _
                                  ByVal iMkbn As Integer, _
                                  ByVal iKbn As Integer _
                                  ) As String

        '   Item品目マスタを検索する

        Dim rsAsp As m10DataTable = Nothing
        Dim sRet As String = ""

        GetM10 = ""

        Using tAsp As New dsAspDataTableAdapters.m10TableAdapter
            ' The arguments are passed as iMkbn first and iKind second, the reverse of this
            ' function's own parameter order. Swapping either side changes which value filters
            ' which column.
            rsAsp = tAsp.GetDataByKind(iMkbn, iKind)
            If rsAsp.Count = 0 Then
                GoTo S_Exit
            End If

            Select Case iKbn
                Case 1               '  name
                    sRet = rsAsp(0).name
                Case 2               ' 中分類コード 
                    sRet = rsAsp(0).mkind_code.ToString
                Case 3               '  品目コード 
                    sRet = rsAsp(0).kind_code.ToString
                Case Else
                    sRet = ""
            End Select

            GetM10 = sRet
        End Using

S_Exit:
        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Function

    ''' <summary>
    ''' Keyed by iFcd. Selector 1 returns fg_name and 21 returns EDI_FG, each "" when null. The name
    ''' selector is 1, as in GetM101.
    ''' </summary>
    Public Shared Function GetM11( _
                                  ByVal iFcd As Integer, _
                                  ByVal iKbn As Integer _
                                  ) As String

        '   分類マスタを検索する

        Dim rsAsp As m11DataTable = Nothing
        Dim sRet As String = ""

        GetM11 = ""

        Using tAsp As New dsAspDataTableAdapters.m11TableAdapter

            '   分類マスタ検索

            rsAsp = tAsp.GetDataByKey(iFcd)

            If rsAsp.Count = 0 Then GoTo S_Exit

            Select Case iKbn
                Case 1     '  Name 
                    If rsAsp(0).Isfg_nameNull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).fg_name
                    End If
                Case 21     ' EDI分類
                    If rsAsp(0).IsEDI_FGNull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).EDI_FG
                    End If
                Case Else
                    sRet = ""
            End Select

            GetM11 = sRet
        End Using

S_Exit:
        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Function

    ''' <summary>
    ''' Keyed by iUcd. Selector 1 returns un_name and 21 returns EDI_UN as text. A null in either
    ''' gives "".
    ''' </summary>
    Public Shared Function GetM12( _
                                  ByVal iUcd As Integer, _
                                  ByVal iKbn As Integer _
                                  ) As String

        '   数量単位マスタを検索する

        Dim rsAsp As m12DataTable = Nothing
        Dim sRet As String = ""

        GetM12 = ""

        Using tAsp As New dsAspDataTableAdapters.m12TableAdapter

            '   数量単位マスタ検索

            rsAsp = tAsp.GetDataByKey(iUcd)

            If rsAsp.Count = 0 Then GoTo S_Exit

            Select Case iKbn
                Case 1     '  Name 
                    If rsAsp(0).Isun_nameNull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).un_name
                    End If
                Case 21     ' EDI単位
                    If rsAsp(0).IsEDI_UNNull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).EDI_UN.ToString
                    End If
                Case Else
                    sRet = ""
            End Select

            GetM12 = sRet
        End Using

S_Exit:
        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Function

    ''' <summary>
    ''' Keyed by iCcd. Only selector 1, co_name, is served, "" when null or when no company row
    ''' exists.
    ''' </summary>
    Public Shared Function GetM13( _
                                  ByVal iCcd As Integer, _
                                  ByVal iKbn As Integer _
                                  ) As String

        '   会社マスタを検索する

        Dim rsAsp As m13DataTable = Nothing
        Dim sRet As String = ""

        GetM13 = ""

        Using tAsp As New dsAspDataTableAdapters.m13TableAdapter

            '   会社マスタ検索

            rsAsp = tAsp.GetDataByKey(iCcd)

            If rsAsp.Count = 0 Then GoTo S_Exit

            Select Case iKbn
                Case 1               '  Name 
                    If rsAsp(0).Isco_nameNull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).co_name
                    End If
                Case Else
                    sRet = ""
            End Select

            GetM13 = sRet
        End Using

S_Exit:
        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Function

    ''' <summary>
    ''' Keyed by the pair (iCcd, iScd). Selector 1 returns sh_name and 21 returns EDI_SH converted
    ''' with ToString.
    ''' </summary>
    Public Shared Function GetM131( _
                                  ByVal iCcd As Integer, _
                                  ByVal iScd As Integer, _
                                  ByVal iKbn As Integer _
                                  ) As String

        '   センターマスタを検索する

        Dim rsAsp As m131DataTable = Nothing
        Dim sRet As String = ""

        GetM131 = ""

        Using tAsp As New dsAspDataTableAdapters.m131TableAdapter

            '   センターマスタ検索

            rsAsp = tAsp.GetDataByKey(iCcd, iScd)

            If rsAsp.Count = 0 Then GoTo S_Exit

            Select Case iKbn
                Case 1     '  Name 
                    If rsAsp(0).Issh_nameNull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).sh_name
                    End If
                Case 21     ' EDIセンター
                    If rsAsp(0).IsEDI_SHNull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).EDI_SH.ToString
                    End If
                Case Else
                    sRet = ""
            End Select

            GetM131 = sRet
        End Using

S_Exit:
        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Function


    ''' <summary>
    ''' Keyed by iYcd. Selector 1 returns yb_name and 21 returns EDI_YB as text. It has the same
    ''' two-selector shape as GetM131 and GetM12.
    ''' </summary>
    Public Shared Function GetM17( _
                                  ByVal iYcd As Integer, _
                                  ByVal iKbn As Integer _
                                  ) As String

        '   釜入り形態マスタを検索する

        Dim rsAsp As m17DataTable = Nothing
        Dim sRet As String = ""

        GetM17 = ""

        Using tAsp As New dsAspDataTableAdapters.m17TableAdapter

            '   釜入り形態マスタ検索

            rsAsp = tAsp.GetDataByKey(iYcd)

            If rsAsp.Count = 0 Then GoTo S_Exit

            Select Case iKbn
                Case 1     '  Name 
                    If rsAsp(0).Isyb_nameNull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).yb_name
                    End If
                Case 21     ' EDI釜入れ
                    If rsAsp(0).IsEDI_YBNull Then
                        sRet = ""
                    Else
                        sRet = rsAsp(0).EDI_YB.ToString
                    End If
                Case Else
                    sRet = ""
            End Select

            GetM17 = sRet
        End Using

S_Exit:
        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Function

    ''' <summary>
    ''' Maps an EDI code to k_name, but only when exactly one car kind row carries that code. Zero
    ''' matches and several matches both return "", so a duplicated EDI code cannot pick an
    ''' arbitrary row.
    ''' </summary>
    Public Shared Function GetEdikToKname( _
                                  ByVal iEdi As Integer _
                                  ) As String

        '   EDIコードから車輌マスタの車種で名前を返す

        Dim rsAsp As M_CarkindDataTable = Nothing
        Dim sRet As String = ""

        GetEdikToKname = ""

        Using tAsp As New dsAspDataTableAdapters.M_CarkindTableAdapter

            '   車種マスタ検索

            rsAsp = tAsp.GetDataByEdi(iEdi)

            ' Both counts go to S_Exit before any assignment, which leaves the preset "" as the
            ' result.
            If rsAsp.Count = 0 OrElse rsAsp.Count > 1 Then GoTo S_Exit

            If rsAsp(0).Isk_nameNull Then
                sRet = ""
            Else
                sRet = rsAsp(0).k_name.ToString
            End If

            GetEdikToKname = sRet
        End Using

S_Exit:
        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Function

    ''' <summary>
    ''' Reads one msdata row by integer key. Selectors: 10 for m_kbn, 11 to 13 for the three comment
    ''' columns, 14 for lock_kbn, 15 for u_date and 17 for m_no. The Decimal overload below searches
    ''' by m_no instead.
    ''' </summary>
    Public Shared Function GetMsdata( _
                                  ByVal iKey As Integer, _
                                  ByVal iKbn As Integer _
                                  ) As String

        '   共通マスタを検索する

        Dim rsAsp As msdataDataTable = Nothing
        Dim sRet As String = ""

        GetMsdata = ""

        Using tAsp As New dsAspDataTableAdapters.msdataTableAdapter

            '   共通マスタ検索

            rsAsp = tAsp.GetDataByKey(iKey)

            If rsAsp.Count = 0 Then GoTo S_Exit

            Select Case iKbn
                Case 10              '  安全衛生区分
                    ' m_kbn is read without a null check, unlike the other selectors in this
                    ' Select.
                    sRet = rsAsp(0).m_kbn.ToString
                Case 11              '  コメント
                    ' When a column is null, the empty Then branch leaves sRet at its initial "".
                    ' The Exit Select in the Else branch only ends the case early and does not
                    ' change the result.
                    If rsAsp(0).Iscom_number1Null Then
                    Else
                        sRet = rsAsp(0).com_number1
                        Exit Select
                    End If
                Case 12              '  コメント
                    If rsAsp(0).Iscom_number2Null Then
                    Else
                        sRet = rsAsp(0).com_number2
                        Exit Select
                    End If
                Case 13              '  コメント
                    If rsAsp(0).Iscom_number3Null Then
                    Else
                        sRet = rsAsp(0).com_number3
                        Exit Select
                    End If
                Case 14              '  ロック区分 
                    If rsAsp(0).Islock_kbnNull Then
                    Else
                        sRet = rsAsp(0).lock_kbn.ToString
                        Exit Select
                    End If
                Case 15              '  更新日時 
                    If rsAsp(0).Isu_dateNull Then
                    Else
                        ' The fixed pattern gives 19 characters: a four-digit year, month and day
                        ' separated by slashes, then 24-hour time with seconds. It does not depend
                        ' on the machine's date settings.
                        sRet = rsAsp(0).u_date.ToString("yyyy/MM/dd HH:mm:ss")
                        Exit Select
                    End If
                Case 17             '  共通シーケンスのセット
                    If rsAsp(0).Ism_noNull Then
                    Else
                        ' m_no is only offered by this Integer-key overload, under selector 17.
                        ' The Decimal overload offers key_num under 16 instead.
                        sRet = rsAsp(0).m_no.ToString
                        Exit Select
                    End If
                Case Else
                    sRet = ""
            End Select

            GetMsdata = sRet

        End Using

S_Exit:
        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Function

    ''' <summary>
    ''' This overload is chosen when the first argument is Decimal, and it searches by m_no through
    ''' GetDataByMno. An Integer argument binds to the key overload above, so callers must pass a
    ''' Decimal (for example 5D or CDec(x)) to reach this one.
    ''' </summary>
    Public Shared Function GetMsdata( _
                                  ByVal dcMno As Decimal, _
                                  ByVal iKbn As Integer _
                                  ) As String

        '   共通マスタを検索する

        Dim rsAsp As msdataDataTable = Nothing
        Dim sRet As String = ""

        GetMsdata = ""

        Using tAsp As New dsAspDataTableAdapters.msdataTableAdapter

            '   共通マスタ検索

            rsAsp = tAsp.GetDataByMno(dcMno)

            If rsAsp.Count = 0 Then GoTo S_Exit

            Select Case iKbn
                Case 10              '  安全衛生区分
                    sRet = rsAsp(0).m_kbn.ToString
                Case 11              '  コメント
                    If rsAsp(0).Iscom_number1Null Then
                    Else
                        sRet = rsAsp(0).com_number1
                        Exit Select
                    End If
                Case 12              '  コメント
                    If rsAsp(0).Iscom_number2Null Then
                    Else
                        sRet = rsAsp(0).com_number2
                        Exit Select
                    End If
                Case 13              '  コメント
                    If rsAsp(0).Iscom_number3Null Then
                    Else
                        sRet = rsAsp(0).com_number3
                        Exit Select
                    End If
                Case 14              '  ロック区分 
                    If rsAsp(0).Islock_kbnNull Then
                    Else
                        sRet = rsAsp(0).lock_kbn.ToString
                        Exit Select
                    End If
                Case 15              '  更新日時 
                    If rsAsp(0).Isu_dateNull Then
                    Else
                        sRet = rsAsp(0).u_date.ToString("yyyy/MM/dd HH:mm:ss")
                        Exit Select
                    End If
                Case 16             '  共通シーケンスのセット
                    ' key_num is read without a null check. The row was found by m_no, so this
                    ' selector returns the row's key_num as text.
                    sRet = rsAsp(0).key_num.ToString
                Case Else
                    sRet = ""
            End Select

            GetMsdata = sRet

        End Using

S_Exit:
        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Function

    ''' <summary>
    ''' Keyed by (iKey, iKukan). Only selector 1 is served, returning t_code as text without a null
    ''' check. Any other selector, or no row, gives "".
    ''' </summary>
    Public Shared Function GetMsdata_un( _
                                  ByVal iKey As Integer, _
                                  ByVal iKukan As Integer, _
                                  ByVal iKbn As Integer _
                                  ) As String

        '   共通単位マスタを検索する

        Dim rsAsp As msdata_unDataTable = Nothing
        Dim sRet As String = ""

        GetMsdata_un = ""

        Using tAsp As New dsAspDataTableAdapters.msdata_unTableAdapter

            '   共通単位マスタ検索

            rsAsp = tAsp.GetDataByKey(iKey, iKukan)

            If rsAsp.Count = 0 Then GoTo S_Exit

            Select Case iKbn
                Case 1              '  単位コード
                    sRet = rsAsp(0).t_code.ToString
                Case Else
                    sRet = ""
            End Select

            GetMsdata_un = sRet

        End Using

S_Exit:
        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Function

    ''' <summary>
    ''' Reads one Cn_kaisya row by iCnst. Selectors 2 to 5 return single codes as "0" when null.
    ''' Selectors 7 to 9 join several code columns with commas, and a null member leaves an empty
    ''' slot between the commas.
    ''' </summary>
    Public Shared Function GetCnkaisya( _
                             ByVal iCnst As Integer, _
                             ByVal iKbn As Integer _
                             ) As String

        '   会社マスタを検索する

        Dim rsCnk As Cn_kaisyaDataTable = Nothing
        Dim sRet As String = ""

        GetCnkaisya = ""

        Using tCnk As New dsAspDataTableAdapters.Cn_kaisyaTableAdapter

            '---------------------------------------------------------------------------------
            '   会社マスタ検索

            rsCnk = tCnk.GetDataByCnst(iCnst)

            If rsCnk.Count = 0 Then GoTo S_Exit

            Select Case iKbn
                Case 1     '  Name 
                    If rsCnk(0).IsnameNull Then
                        sRet = ""
                    Else
                        sRet = rsCnk(0).name
                    End If
                ' The history-code selectors 2 to 5 default to "0" rather than "", so their text
                ' always converts to a number.
                Case 2              '廃アルコード履歴の配列(履歴０だけ）
                    If rsCnk(0).Ish_codeNull Then
                        sRet = "0"
                    Else
                        sRet = rsCnk(0).h_code.ToString
                    End If
                Case 3              '廃プラ履歴の配列(履歴０だけ）
                    If rsCnk(0).Ish_codesNull Then
                        sRet = "0"
                    Else
                        sRet = rsCnk(0).h_codes.ToString
                    End If
                Case 4          '運搬業者の履歴配列(履歴０だけ）
                    If rsCnk(0).IsT_CODENull Then
                        sRet = "0"
                    Else
                        sRet = rsCnk(0).T_CODE.ToString
                    End If
                Case 5              '処分業者の履歴配列(履歴０だけ）
                    If rsCnk(0).IsS_CODENull Then
                        sRet = "0"
                    Else
                        sRet = rsCnk(0).S_CODE.ToString
                    End If
                Case 6      'パスワード
                    If rsCnk(0).IsPASSWORDNull Then
                        sRet = ""
                    Else
                        sRet = rsCnk(0).PASSWORD
                    End If
                ' A trailing comma is appended after every slot and removed at the end. For
                ' example, h_code 12 with h_codes null builds "12," then "12,,", which is trimmed
                ' to "12,".
                Case 7              '廃アルコード履歴の配列 編集(廃プラアルコード出力)
                    If rsCnk(0).Ish_codeNull Then
                        sRet = ","
                    Else
                        sRet = rsCnk(0).h_code.ToString + ","
                    End If
                    If rsCnk(0).Ish_codesNull Then
                        sRet += ","
                    Else
                        sRet += rsCnk(0).h_codes.ToString + ","
                    End If
                    ' Drops exactly the last character, which is always the comma added by the
                    ' last slot. The string is never empty here, so Substring gets a valid length.
                    sRet = sRet.Substring(0, sRet.Length - 1)
                ' Three slots in the same way. For example, T_CODE 5, t2_code null and t3_code 7
                ' build "5,,7,", which is trimmed to "5,,7".
                Case 8          '運搬業者の履歴配列(編集）
                    If rsCnk(0).IsT_CODENull Then
                        sRet = ","
                    Else
                        sRet = rsCnk(0).T_CODE.ToString + ","
                    End If

                    If rsCnk(0).Ist2_codeNull Then
                        sRet += ","
                    Else
                        sRet += rsCnk(0).t2_code.ToString + ","
                    End If
                    If rsCnk(0).Ist3_codeNull Then
                        sRet += ","
                    Else
                        sRet += rsCnk(0).t3_code.ToString + ","
                    End If

                    sRet = sRet.Substring(0, sRet.Length - 1)

                Case 9          '処分業者の履歴配列(編集）
                    ' This case starts from the initial "" with += where cases 7 and 8 use =. The
                    ' resulting text is the same.
                    If rsCnk(0).IsS_CODENull Then
                        sRet += ","
                    Else
                        sRet += rsCnk(0).S_CODE.ToString + ","
                    End If

                    If rsCnk(0).Iss2_codeNull Then
                        sRet += ","
                    Else
                        sRet += rsCnk(0).s2_code.ToString + ","
                    End If

                    If rsCnk(0).Iss3_codeNull Then
                        sRet += ","
                    Else
                        sRet += rsCnk(0).s3_code.ToString + ","
                    End If

                    ' With all three codes null the text is ",,," before trimming and ",," after.
                    ' Callers splitting on commas always get three fields.
                    sRet = sRet.Substring(0, sRet.Length - 1)

                Case 10      ' 郵便番号
                    If rsCnk(0).Isy_noNull Then
                        sRet = ""
                    Else
                        sRet = rsCnk(0).y_no
                    End If
                Case 11      ' 住所１
                    If rsCnk(0).Isadr1Null Then
                        sRet = ""
                    Else
                        sRet = rsCnk(0).adr1
                    End If
                Case 12      ' 住所2
                    If rsCnk(0).Isadr2Null Then
                        sRet = ""
                    Else
                        sRet = rsCnk(0).adr2
                    End If
                ' RALBETO_ID is converted with ToString. A null gives "", unlike the "0" of the
                ' history selectors.
                Case 13      ' 数登録ID
                    If rsCnk(0).IsRALBETO_IDNull Then
                        sRet = ""
                    Else
                        sRet = rsCnk(0).RALBETO_ID.ToString
                    End If
                Case Else
                    sRet = ""
            End Select

            GetCnkaisya = sRet
        End Using

S_Exit:
        If Not rsCnk Is Nothing Then
            rsCnk.Dispose()
        End If

    End Function

    ''' <summary>
    ''' Returns p_code for the single person row whose name matches sName. No match and duplicate
    ''' names both return 0, so the caller cannot tell those cases apart from a stored p_code of 0.
    ''' </summary>
    Public Shared Function GetMPerson( _
                                  ByVal sName As String _
                                  ) As Integer

        '   担当者マスタ検索

        Dim rsAsp As M_PersonDataTable = Nothing
        Dim iRet As Integer

        GetMPerson = 0

        Using tAsp As New dsAspDataTableAdapters.M_PersonTableAdapter

            rsAsp = tAsp.GetDataByName(sName)

            ' Requiring exactly one row keeps a name shared by two people from resolving to either
            ' of them.
            If rsAsp.Count = 0 OrElse rsAsp.Count > 1 Then GoTo S_Exit

            iRet = rsAsp(0).p_code

            GetMPerson = iRet
        End Using

S_Exit:
        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Function

    ''' <summary>
    ''' Finds the m01 row by EDI number. Selector 1 returns h_code, 2 returns name and 22 returns
    ''' EDI_PASS. There is no Case Else, so any other selector leaves sRet at "".
    ''' </summary>
    Public Shared Function GetM01EdiToData( _
                                  ByVal sEdi As String, _
                                  ByVal iKbn As Integer _
                                  ) As String

        '   荷主マスタ

        Dim rsAsp As m01DataTable = Nothing
        Dim sRet As String = ""

        GetM01EdiToData = ""

        Using tAsp As New dsAspDataTableAdapters.m01TableAdapter

            '   荷主マスタ検索

            rsAsp = tAsp.GetDataByEdi(sEdi)

            ' Exactly one row is required, so an EDI number held by two m01 rows yields "" for
            ' every selector. The Jwnet fallbacks below depend on this behaviour.
            If rsAsp.Count = 0 OrElse rsAsp.Count > 1 Then GoTo S_Exit

            Select Case iKbn
                Case 1
                    sRet = rsAsp(0).h_code.ToString
                Case 2
                    ' name and EDI_PASS are read without null checks, so a null in either column
                    ' throws instead of returning "".
                    sRet = rsAsp(0).name

                Case 22 '     EDI PASS
                    sRet = rsAsp(0).EDI_PASS

            End Select

            GetM01EdiToData = sRet
        End Using

S_Exit:
        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Function

    ''' <summary>
    ''' Works like GetM01EdiToData against m03. Selector 1 returns t_code, 2 returns name and 22
    ''' returns EDI_PASS, with "" for zero or several rows.
    ''' </summary>
    Public Shared Function GetM03EdiToData( _
                                  ByVal sEdi As String, _
                                  ByVal iKbn As Integer _
                                  ) As String

        '   運搬業者マスタ

        Dim rsAsp As m03DataTable = Nothing
        Dim sRet As String = ""

        GetM03EdiToData = ""

        Using tAsp As New dsAspDataTableAdapters.m03TableAdapter

            '   運搬業者マスタ検索

            rsAsp = tAsp.GetDataByEdi(sEdi)

            If rsAsp.Count = 0 OrElse rsAsp.Count > 1 Then GoTo S_Exit

            Select Case iKbn
                Case 1
                    sRet = rsAsp(0).t_code.ToString
                Case 2
                    sRet = rsAsp(0).name

                Case 22     '  EDI PASS
                    sRet = rsAsp(0).EDI_PASS
            End Select

            GetM03EdiToData = sRet
        End Using

S_Exit:
        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Function

    ''' <summary>
    ''' Works like the two functions above against m06. Selector 1 returns j_code, the site code,
    ''' rather than s_code.
    ''' </summary>
    Public Shared Function GetM06EdiToData( _
                                  ByVal sEdi As String, _
                                  ByVal iKbn As Integer _
                                  ) As String

        '   処分業者マスタ

        Dim rsAsp As m06DataTable = Nothing
        Dim sRet As String = ""

        GetM06EdiToData = ""

        Using tAsp As New dsAspDataTableAdapters.m06TableAdapter

            '   処分業者マスタ（事業所）検索

            rsAsp = tAsp.GetDataByEdi(sEdi)

            If rsAsp.Count = 0 OrElse rsAsp.Count > 1 Then GoTo S_Exit

            Select Case iKbn
                Case 1
                    sRet = rsAsp(0).j_code.ToString
                Case 2
                    sRet = rsAsp(0).name

                Case 22     '  EDI PASS
                    sRet = rsAsp(0).EDI_PASS
            End Select

            GetM06EdiToData = sRet
        End Using

S_Exit:
        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Function

    ''' <summary>
    ''' Searches the m05 and m06 join by name or address through GetDataByAllor. Only a single
    ''' matching row fills the result: selector 1 gives s_code and 2 gives name. Any other count or
    ''' selector gives "".
    ''' </summary>
    Public Shared Function GetM05OnM06ToData( _
                                  ByVal sName As String, _
                                  ByVal sAdr As String, _
                                  ByVal iKbn As Integer _
                                  ) As String

        '   処分業者マスタ

        Dim rsAsp As dsSanpaiWEB.m05_inner_m06DataTable = Nothing
        Dim iRet As String = ""

        GetM05OnM06ToData = ""

        Using tAsp As New dsSanpaiWEBTableAdapters.m05_inner_m06TableAdapter

            '   処分業者マスタ（事業所）検索

            rsAsp = tAsp.GetDataByAllor(sName, sAdr)

            ' No early exit is used, so both the adapter and the table are always released by the
            ' code after the Select.
            Select Case rsAsp.Count
                Case 1
                    Select Case iKbn
                        Case 1
                            iRet = rsAsp(0).s_code.ToString
                        Case 2
                            iRet = rsAsp(0).name
                    End Select
                Case Else
                    iRet = ""

            End Select

            GetM05OnM06ToData = iRet
        End Using

        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Function

    ''' <summary>
    ''' Resolves a disposal company by name, address and code. iTp picks the first query, and the
    ''' row count decides whether to recurse with another iTp. Trace for iTp 1 and iKbn 1:
    ''' GetDataByName finds 0 rows, so the call with iTp 2 runs. GetDataByOnly finds 3 rows, so iTp
    ''' 4 runs. GetDataByNameAdr finds 1 row, and its s_code, say 17, returns as "17" through every
    ''' level.
    ''' </summary>
    Public Shared Function GetM05OnM06ToDataEx( _
                                  ByVal sName As String, _
                                  ByVal sAdr As String, _
                                  ByVal iScd As Integer, _
                                  ByVal iKbn As Integer, _
                                  Optional ByVal iTp As Integer = 1 _
                                  ) As String

        '   処分業者マスタ

        Dim rsAsp As dsSanpaiWEB.m05_inner_m06DataTable = Nothing
        Dim iRet As String = ""

        GetM05OnM06ToDataEx = ""

        Using tAsp As New dsSanpaiWEBTableAdapters.m05_inner_m06TableAdapter

            '   処分業者マスタ（事業所）検索

            Select Case iTp
                ' iTp 1 searches by code and name, 2 by name and address together, 3 by name or
                ' address, and 4 by code, name and address together.
                Case 1
                    rsAsp = tAsp.GetDataByName(iScd, sName)
                Case 2      ' 名前 and 住所 
                    rsAsp = tAsp.GetDataByOnly(sName, sAdr)
                Case 3
                    rsAsp = tAsp.GetDataByAllor(sName, sAdr)
                Case 4        ' コード and  名前 and 住所 
                    rsAsp = tAsp.GetDataByNameAdr(iScd, sName, sAdr)
            End Select

            Select Case rsAsp.Count
                ' No row with iTp 1: unless iKbn is 2, the query with iTp 2 is tried first. If that
                ' returns nothing, the query with iTp 3 decides the result.
                Case 0
                    ' With iTp 2, 3 or 4, no rows means iRet stays "". Only the iTp 1 entry starts
                    ' the looser passes.
                    If iKbn <> 2 AndAlso iTp = 1 Then
                        iRet = GetM05OnM06ToDataEx(sName, sAdr, iScd, iKbn, 2)      '名前 and 住所 
                        If iRet <> "" Then
                            GoTo S_END
                        End If
                    End If
                    If iTp = 1 Then iRet = GetM05OnM06ToDataEx(sName, sAdr, iScd, iKbn, 3) '名前 or 住所 
                ' A single row answers directly. Selector 1 gives s_code and 2 gives name, and
                ' other selectors leave "".
                Case 1
                    Select Case iKbn
                        Case 1
                            iRet = rsAsp(0).s_code.ToString
                        Case 2
                            iRet = rsAsp(0).name
                    End Select
                ' Several rows from iTp 1, 2 or 3 are narrowed by the strictest query. iTp 4 never
                ' recurses, so the chain is at most three calls deep, for example 1, then 2, then
                ' 4.
                Case Is >= 2
                    If iTp = 4 Then        '  とりあえず、全部にヒットしたら、空で返す。
                        iRet = ""
                    Else
                        iRet = GetM05OnM06ToDataEx(sName, sAdr, iScd, iKbn, 4)      ' コード and  名前 and 住所 
                    End If
                Case Else
                    iRet = ""


            End Select

' This is also the target when the iTp 2 attempt already produced a value, so the iTp 3 query is
' skipped.
S_END:
            GetM05OnM06ToDataEx = iRet
        End Using

        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Function

    ''' <summary>
    ''' Maps a registration number to the car row's auto_num. It tries GetDataByNumberEx first and
    ''' then GetDataByNumber, and each must return exactly one row to count. The result is 0 when
    ''' neither does.
    ''' </summary>
    Public Shared Function GetMcarToKey( _
                                  ByVal sNumber As String _
                                  ) As Integer

        '   車両マスタから登録番号検索

        Dim rsAsp As dsAspData.M_CarDataTable = Nothing
        Dim iRet As Integer

        GetMcarToKey = 0

        ' An empty number returns 0 without touching the database.
        If sNumber <> "" Then
            Using tAsp As New dsAspDataTableAdapters.M_CarTableAdapter

                rsAsp = tAsp.GetDataByNumberEx(sNumber)

                Select Case rsAsp.Count
                    Case 1
                        iRet = rsAsp(0).auto_num            '念のため自動採番にしておく。
                        GoTo S_END
                    Case Else
                End Select

                ' Reached only when the first query gave zero or several rows. The second query's
                ' result replaces the first in rsAsp.
                rsAsp = tAsp.GetDataByNumber(sNumber)

                If rsAsp.Count = 1 Then
                    iRet = rsAsp(0).auto_num
                End If
' iRet is still its default 0 when both queries were ambiguous or empty, so the function returns 0
' in that case.
S_END:
                GetMcarToKey = iRet
            End Using
        End If

    End Function

    ''' <summary>
    ''' Loads the whole union table and scans it in memory for the first row whose hts_code equals
    ''' sEdiKey. Selector 1 returns edi_no and 2 returns edi_pass, "" when null. Cost grows with the
    ''' table size, because every call fetches every row.
    ''' </summary>
    Public Shared Function GetEdiCode( _
                                  ByVal sEdiKey As String, _
                                  ByVal iKbn As Integer _
                                  ) As String

        '   对応表

        Dim rsAsp As dsSanpaiWEB.Union_m01_m03_m06DataTable = Nothing
        Dim rowAsp As dsSanpaiWEB.Union_m01_m03_m06Row = Nothing
        Dim sRet As String = ""

        GetEdiCode = ""

        Using tAsp As New dsSanpaiWEBTableAdapters.Union_m01_m03_m06TableAdapter

            rsAsp = tAsp.GetData()

            ' The first match ends the scan by GoTo. Later rows with the same hts_code are never
            ' examined.
            For Each rowAsp In rsAsp
                If rowAsp.hts_code = sEdiKey Then
                    Select Case iKbn
                        Case 1
                            If rowAsp.Isedi_noNull Then Exit Select
                            sRet = rowAsp.edi_no
                        Case 2
                            If rowAsp.Isedi_passNull Then Exit Select
                            sRet = rowAsp.edi_pass
                        Case Else
                            sRet = ""
                    End Select
                    GoTo S_Exit
                End If
            Next
        End Using

S_Exit:
        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If
        ' The result is assigned after S_Exit, so a key with no matching row returns the initial
        ' "".
        GetEdiCode = sRet

    End Function

    ''' <summary>
    ''' Follows the same full-scan pattern as GetEdiCode over the m01edi table. Here edi_no and
    ''' edi_pass are read without null checks.
    ''' </summary>
    Public Shared Function GetEdiCodeEx( _
                                  ByVal sEdiKey As String, _
                                  ByVal iKbn As Integer _
                                  ) As String

        '   対応表２０１２６月

        Dim rsAsp As dsAspCombo.m01ediDataTable = Nothing
        Dim rowAsp As dsAspCombo.m01ediRow = Nothing
        Dim sRet As String = ""

        GetEdiCodeEx = ""

        Using tAsp As New dsAspComboTableAdapters.m01ediTableAdapter

            rsAsp = tAsp.GetData()

            For Each rowAsp In rsAsp
                If rowAsp.hts_code = sEdiKey Then
                    Select Case iKbn
                        Case 1
                            sRet = rowAsp.edi_no
                        Case 2
                            sRet = rowAsp.edi_pass
                        Case Else
                            sRet = ""
                    End Select
                    GoTo S_Exit
                End If
            Next
        End Using

S_Exit:
        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If
        GetEdiCodeEx = sRet

    End Function

    ''' <summary>
    ''' Runs the full search with bLevel False, so the looser passes are allowed when the strict
    ''' query finds nothing.
    ''' </summary>
    Public Shared Sub JwnetM01ToCodeOrName( _
                                         ByVal sEdi As String, _
                                         ByVal sName As String, _
                                         ByVal sAdr As String, _
                                         ByRef oHcd As Object, _
                                         ByRef oHnm As Object, _
                                         ByRef oJcd As Object, _
                                         ByRef oJnm As Object _
                                         )

        JwnetM01ToCodeOrNameExt(sEdi, sName, sAdr, oHcd, oHnm, oJcd, oJnm, False)

    End Sub

    ''' <summary>
    ''' Resolves a shipper and site from partner EDI data. The lookups run from strict to loose, and
    ''' the first single-row result wins. When none gives exactly one row, only the shipper code and
    ''' name are taken from the EDI number, and the site outputs stay empty. bLevel True skips the
    ''' two looser passes used when the strict query finds nothing.
    ''' </summary>
    Public Shared Sub JwnetM01ToCodeOrNameExt( _
                                         ByVal sEdi As String, _
                                         ByVal sName As String, _
                                         ByVal sAdr As String, _
                                         ByRef oHcd As Object, _
                                         ByRef oHnm As Object, _
                                         ByRef oJcd As Object, _
                                         ByRef oJnm As Object, _
                                         ByVal bLevel As Boolean _
                                         )

        '   荷主マスタ

        Dim rsAsp As dsSanpaiWEB.m01_left_m02DataTable = Nothing

        ' The outputs are reset first, so an empty sEdi or any unmatched path leaves all four as
        ' "" rather than the caller's earlier values.
        oHcd = ""
        oHnm = ""
        oJcd = ""
        oJnm = ""

        ' With no EDI number no query runs at all. Name and address alone are never used for a
        ' search here.
        If sEdi <> "" Then
            Using tAsp As New dsSanpaiWEBTableAdapters.m01_left_m02TableAdapter

                '   荷主マスタ検索

                rsAsp = tAsp.GetDataByJwnet(sEdi, sName, sAdr)

                Select Case rsAsp.Count
                    Case 0
                        If Not bLevel Then
                            ' This is a looser query taking the same three inputs. It runs only
                            ' when the strict one returned no rows and bLevel is False.
                            rsAsp = tAsp.GetDataByJwnetEx(sEdi, sName, sAdr)       ' edi Eng name に含まれている
                            Select Case rsAsp.Count
                                Case 0
                                    ' Each fallback call runs its own m01 query by EDI number, so
                                    ' code and name come from two separate lookups. Each needs
                                    ' exactly one m01 row, or it returns "".
                                    oHcd = GetM01EdiToData(sEdi, 1)
                                    oHnm = GetM01EdiToData(sEdi, 2)
                                    oJcd = ""
                                    oJnm = ""
                                Case 1
                                    oHcd = rsAsp(0).h_code.ToString
                                    oHnm = rsAsp(0).name
                                    oJcd = rsAsp(0).j_code.ToString
                                    oJnm = rsAsp(0).j_name
                                Case Else
                                    ' Trace: the strict query gives 0 rows, GetDataByJwnetEx gives
                                    ' 3, and this query gives 1, so that row fills all four
                                    ' outputs. If this query also gave 0 or several rows, only the
                                    ' shipper pair would be filled, from the EDI number.
                                    rsAsp = tAsp.GetDataByJwnetHyoujiEx(sEdi, sName, sAdr)       ' ﾃﾞｰﾀ登録ＧＲＰ
                                    If rsAsp.Count = 1 Then
                                        oHcd = rsAsp(0).h_code.ToString
                                        oHnm = rsAsp(0).name
                                        oJcd = rsAsp(0).j_code.ToString
                                        oJnm = rsAsp(0).j_name
                                    Else
                                        oHcd = GetM01EdiToData(sEdi, 1)
                                        oHnm = GetM01EdiToData(sEdi, 2)
                                        oJcd = ""
                                        oJnm = ""
                                    End If
                            End Select
                        Else
                            ' With bLevel True, an empty strict result goes straight to the
                            ' EDI-number fallback.
                            oHcd = GetM01EdiToData(sEdi, 1)
                            oHnm = GetM01EdiToData(sEdi, 2)
                            oJcd = ""
                            oJnm = ""
                        End If
                    Case 1
                        oHcd = rsAsp(0).h_code.ToString
                        oHnm = rsAsp(0).name
                        oJcd = rsAsp(0).j_code.ToString
                        oJnm = rsAsp(0).j_name
                    Case Else
                        ' This pass runs after two or more strict hits even when bLevel is True,
                        ' because bLevel only guards the zero-row branch.
                        rsAsp = tAsp.GetDataByJwnetHyouji(sEdi, sName, sAdr)       ' だめもとで集計行
                        If rsAsp.Count = 1 Then
                            oHcd = rsAsp(0).h_code.ToString
                            oHnm = rsAsp(0).name
                            oJcd = rsAsp(0).j_code.ToString
                            oJnm = rsAsp(0).j_name
                        Else
                            oHcd = GetM01EdiToData(sEdi, 1)
                            oHnm = GetM01EdiToData(sEdi, 2)
                            oJcd = ""
                            oJnm = ""
                        End If
                End Select
            End Using
        End If

S_Exit:
        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Matches a shipper and site using EDI number, name, postal code, four address lines and phone
    ''' in one query. Only a single row fills the outputs. There is no looser pass and no EDI-only
    ''' fallback.
    ''' </summary>
    Public Shared Sub JwnetM01ToCodeOrNameEx( _
                                         ByVal sEdi As String, _
                                         ByVal sName As String, _
                                         ByVal sZip As String, _
                                         ByVal sAdr1 As String, _
                                         ByVal sAdr2 As String, _
                                         ByVal sAdr3 As String, _
                                         ByVal sAdr4 As String, _
                                         ByVal sTel As String, _
                                         ByRef oHcd As Object, _
                                         ByRef oHnm As Object, _
                                         ByRef oJcd As Object, _
                                         ByRef oJnm As Object _
                                         )

        '   荷主マスタ

        Dim rsAsp As dsSanpaiWEB.m01_left_m02DataTable = Nothing

        oHcd = ""
        oHnm = ""
        oJcd = ""
        oJnm = ""

        If sEdi <> "" Then
            Using tAsp As New dsSanpaiWEBTableAdapters.m01_left_m02TableAdapter

                '   荷主マスタ検索

                rsAsp = tAsp.GetDataByJwnet2(sEdi, sName, sZip, sAdr1, sAdr2, sAdr3, sAdr4, sTel)

                ' Zero or several rows clear the outputs again, which gives the same "" as the
                ' initial reset.
                Select Case rsAsp.Count
                    Case 1
                        oHcd = rsAsp(0).h_code.ToString
                        oHnm = rsAsp(0).name
                        oJcd = rsAsp(0).j_code.ToString
                        oJnm = rsAsp(0).j_name
                    Case Else
                        oHcd = ""
                        oHnm = ""
                        oJcd = ""
                        oJnm = ""
                End Select
            End Using
        End If

S_Exit:
        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Resolves a carrier and site. The joined search runs only when sKbn is "1". For any other
    ''' sKbn, only the carrier code and name are taken from the EDI number, and the site outputs
    ''' stay "".
    ''' </summary>
    Public Shared Sub JwnetM03ToCodeOrName( _
                                         ByVal sEdi As String, _
                                         ByVal sName As String, _
                                         ByVal sAdr As String, _
                                         ByVal sKbn As String, _
                                         ByRef oTcd As Object, _
                                         ByRef oTnm As Object, _
                                         ByRef oJcd As Object, _
                                         ByRef oJnm As Object _
                                         )

        '   運搬業者マスタ

        Dim rsAsp As dsSanpaiWEB.m03_left_m04DataTable = Nothing

        oTcd = ""
        oTnm = ""
        oJcd = ""
        oJnm = ""

        ' sKbn is compared as the exact string "1", so " 1" or "01" take the EDI-only branch.
        If sKbn = "1" Then
            Using tAsp As New dsSanpaiWEBTableAdapters.m03_left_m04TableAdapter

                '   運搬業者マスタ検索

                rsAsp = tAsp.GetDataByJwnet(sEdi, sName, sAdr)

                Select Case rsAsp.Count
                    Case 0
                        ' A looser query, tried once when the strict one found nothing. Unlike the
                        ' m01 version, it has no third pass.
                        rsAsp = tAsp.GetDataByJwnetEx(sEdi, sName, sAdr)       ' edi Eng name に含まれている
                        If rsAsp.Count = 1 Then
                            oTcd = rsAsp(0).t_code.ToString
                            oTnm = rsAsp(0).name
                            oJcd = rsAsp(0).j_code.ToString
                            oJnm = rsAsp(0).j_name
                        Else
                            oTcd = GetM03EdiToData(sEdi, 1)
                            oTnm = GetM03EdiToData(sEdi, 2)
                            oJcd = ""
                            oJnm = ""
                        End If
                    Case 1
                        oTcd = rsAsp(0).t_code.ToString
                        oTnm = rsAsp(0).name
                        oJcd = rsAsp(0).j_code.ToString
                        oJnm = rsAsp(0).j_name
                    ' Two or more strict hits go straight to the EDI-number fallback, with no
                    ' narrowing query.
                    Case Else
                        oTcd = GetM03EdiToData(sEdi, 1)
                        oTnm = GetM03EdiToData(sEdi, 2)
                        oJcd = ""
                        oJnm = ""
                End Select
            End Using
        Else
            oTcd = GetM03EdiToData(sEdi, 1)
            oTnm = GetM03EdiToData(sEdi, 2)
            oJcd = ""
            oJnm = ""
        End If

S_Exit:
        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Resolves a disposal company and site. oJnm2 receives name_web, or j_name when name_web is
    ''' null or empty. When the first query finds no row, a name-or-address query is tried, and only
    ''' a single row from it is used.
    ''' </summary>
    Public Shared Sub JwnetM06ToCodeOrName( _
                                         ByVal sEdi As String, _
                                         ByVal sName As String, _
                                         ByVal sAdr As String, _
                                         ByRef oScd As Object, _
                                         ByRef oSnm As Object, _
                                         ByRef oJcd As Object, _
                                         ByRef oJnm As Object, _
                                         ByRef oJnm2 As Object _
                                         )

        '   処分業者マスタ

        Dim rsAsp As dsSanpaiWEB.m05_inner_m06DataTable = Nothing

        oScd = ""
        oJcd = ""
        oSnm = ""
        oJnm = ""
        oJnm2 = ""

        Using tAsp As New dsSanpaiWEBTableAdapters.m05_inner_m06TableAdapter

            '   処分業者マスタ検索

            If sEdi Is Nothing OrElse sEdi = "" OrElse sEdi = "0000000" Then
                ' The name-and-address query runs when the EDI check above rejects sEdi. A Nothing
                ' sEdi, as JwnetLastAndKeyToName passes, takes this path.
                rsAsp = tAsp.GetDataByOnly(sName, sAdr)
            Else
                rsAsp = tAsp.GetDataByEdi(sEdi)
            End If
            Select Case rsAsp.Count
                Case 0
                    ' The loosest query, run once. A result other than exactly one row leaves
                    ' every output at the "" set at the start.
                    rsAsp = tAsp.GetDataByAllor(sName, sAdr)
                    If rsAsp.Count = 1 Then
                        ' Code and name are copied only when the code is positive. A row with
                        ' s_code 0 leaves both oScd and oSnm as "".
                        If rsAsp(0).s_code > 0 Then
                            oScd = rsAsp(0).s_code
                        End If
                        If rsAsp(0).s_code > 0 Then
                            oSnm = rsAsp(0).name
                        End If

                        If rsAsp(0).j_code > 0 Then
                            oJcd = rsAsp(0).j_code
                        End If
                        If rsAsp(0).j_code > 0 Then
                            oJnm = rsAsp(0).j_name
                        End If
                        ' Because oJnm2 is already "", the test below replaces it with j_name
                        ' whenever name_web is null or empty.
                        If Not rsAsp(0).Isname_webNull Then
                            oJnm2 = rsAsp(0).name_web
                        End If

                        If oJnm2 Is Nothing OrElse oJnm2.ToString = "" Then
                            oJnm2 = rsAsp(0).j_name
                        End If
                    End If
                Case 1
                    ' Values are stored in their column types, not as strings, so oScd and oJcd
                    ' hold numbers here. Callers compare them through ToString, as
                    ' JwnetLastAndKeyToName does.
                    oScd = rsAsp(0).s_code
                    oSnm = rsAsp(0).name
                    oJcd = rsAsp(0).j_code
                    oJnm = rsAsp(0).j_name
                    If Not rsAsp(0).Isname_webNull Then
                        oJnm2 = rsAsp(0).name_web
                    End If
                    If oJnm2 Is Nothing OrElse oJnm2.ToString = "" Then
                        oJnm2 = rsAsp(0).j_name
                    End If

                ' Several rows are treated as no answer, and all five outputs are cleared.
                Case Else
                    oScd = ""
                    oJcd = ""
                    oSnm = ""
                    oJnm = ""
                    oJnm2 = ""
            End Select
        End Using

        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Fills the disposal company and site outputs from an exact (iScd, iJcd) pair. Any number of
    ''' matching rows is accepted, and the first is used. Codes are assigned as numbers, and only
    ''' when positive.
    ''' </summary>
    Public Shared Sub JwnetM06ToCodeOrNameEx( _
                                         ByVal iScd As Integer, _
                                         ByVal iJcd As Integer, _
                                         ByRef oScd As Object, _
                                         ByRef oSnm As Object, _
                                         ByRef oJcd As Object, _
                                         ByRef oJnm As Object, _
                                         ByRef oJnm2 As Object _
                                         )

        '   処分業者マスタ

        Dim rsAsp As dsSanpaiWEB.m05_inner_m06DataTable = Nothing

        oScd = ""
        oSnm = ""
        oJcd = ""
        oJnm = ""
        oJnm2 = ""

        Using tAsp As New dsSanpaiWEBTableAdapters.m05_inner_m06TableAdapter

            rsAsp = tAsp.GetDataByOne(iScd, iJcd)

            ' With no row, every output keeps the "" it was reset to at the start.
            If rsAsp.Count = 0 Then GoTo S_Exit

            If rsAsp(0).s_code > 0 Then
                oScd = rsAsp(0).s_code
            End If
            If rsAsp(0).s_code > 0 Then
                oSnm = rsAsp(0).name
            End If

            If rsAsp(0).j_code > 0 Then
                oJcd = rsAsp(0).j_code
            End If
            If rsAsp(0).j_code > 0 Then
                oJnm = rsAsp(0).j_name
            End If
            If Not rsAsp(0).Isname_webNull Then
                oJnm2 = rsAsp(0).name_web
            End If

            ' This fallback ignores the j_code test above. A row with j_code 0 leaves oJnm as ""
            ' while oJnm2 still receives j_name.
            If oJnm2 Is Nothing OrElse oJnm2.ToString = "" Then
                oJnm2 = rsAsp(0).j_name
            End If
        End Using

S_Exit:
        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Works like JwnetM06ToCodeOrNameEx, but matches on EDI number, name, postal code, four
    ''' address lines and phone. It requires exactly one row and converts the codes to strings.
    ''' </summary>
    Public Shared Sub JwnetM06ToCodeOrNameExt( _
                                         ByVal sEdi As String, _
                                         ByVal sName As String, _
                                         ByVal sZip As String, _
                                         ByVal sAdr1 As String, _
                                         ByVal sAdr2 As String, _
                                         ByVal sAdr3 As String, _
                                         ByVal sAdr4 As String, _
                                         ByVal sTel As String, _
                                         ByRef oScd As Object, _
                                         ByRef oSnm As Object, _
                                         ByRef oJcd As Object, _
                                         ByRef oJnm As Object, _
                                         ByRef oJnm2 As Object _
                                         )

        '   処分業者マスタ

        Dim rsAsp As dsSanpaiWEB.m05_inner_m06DataTable = Nothing

        oScd = ""
        oSnm = ""
        oJcd = ""
        oJnm = ""
        oJnm2 = ""

        Using tAsp As New dsSanpaiWEBTableAdapters.m05_inner_m06TableAdapter

            rsAsp = tAsp.GetDataByJwnet2(sEdi, sName, sZip, sAdr1, sAdr2, sAdr3, sAdr4, sTel)

            Select Case rsAsp.Count
                Case 1
                    If rsAsp(0).s_code > 0 Then
                        ' ToString makes the codes text here, unlike JwnetM06ToCodeOrName and
                        ' JwnetM06ToCodeOrNameEx, which store the raw numeric values.
                        oScd = rsAsp(0).s_code.ToString
                    End If
                    If rsAsp(0).s_code > 0 Then
                        oSnm = rsAsp(0).name
                    End If

                    If rsAsp(0).j_code > 0 Then
                        oJcd = rsAsp(0).j_code.ToString
                    End If
                    If rsAsp(0).j_code > 0 Then
                        oJnm = rsAsp(0).j_name
                    End If
                    If Not rsAsp(0).Isname_webNull Then
                        oJnm2 = rsAsp(0).name_web
                    End If
                    ' The empty Then branch keeps a non-empty name_web. Otherwise oJnm2 takes
                    ' j_name.
                    If oJnm2 IsNot Nothing AndAlso oJnm2.ToString <> "" Then
                    Else
                        oJnm2 = rsAsp(0).j_name
                    End If
                Case Else
                    oScd = ""
                    oSnm = ""
                    oJcd = ""
                    oJnm = ""
                    oJnm2 = ""
            End Select
        End Using

        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Finds a disposal company and site whose display name equals sName. With bHimo True, it walks
    ''' the COMP_DATA rows for iKey, resolves each KEY_NUM_S through msdata into a company and site
    ''' pair, and stops at the first pair whose oJnm2 text equals sName. If nothing matches, it
    ''' calls itself with bHimo False. That pass resolves iKey itself through msdata, then falls
    ''' back to a name-and-address search.
    ''' </summary>
    Public Shared Sub JwnetLastAndKeyToName( _
                                         ByVal iKey As Integer, _
                                         ByVal sName As String, _
                                         ByVal sAdr As String, _
                                         ByVal bHimo As Boolean, _
                                         ByRef oScd As Object, _
                                         ByRef oSnm As Object, _
                                         ByRef oJcd As Object, _
                                         ByRef oJnm As Object _
                                         )


        Dim rowComp As dsAspData.COMP_DATARow
        Dim rsComp As dsAspData.COMP_DATADataTable = Nothing
        Dim iKy_s As Integer = 0

        Dim rsKy As msdataDataTable = Nothing

        Dim oSCode As Object = Nothing
        oScd = ""
        oSnm = ""
        oJcd = ""
        oJnm = ""

        ' oSCode receives the oJnm2 output of each JwnetM06ToCodeOrNameEx call, which is the text
        ' compared with sName.
        oSCode = ""

        Using tAsp As New dsAspDataTableAdapters.COMP_DATATableAdapter
            ' rsComp stays Nothing when bHimo is False. The AndAlso below is evaluated left to
            ' right and skips rsComp.Count in that case.
            If bHimo Then
                rsComp = tAsp.GetDataByKeyt(iKey)
            End If

            Using tKy As New dsAspDataTableAdapters.msdataTableAdapter

                ' bHimo True with no COMP_DATA rows also takes the Else branch, the same as bHimo
                ' False.
                If bHimo AndAlso rsComp.Count > 0 Then
                    For Each rowComp In rsComp
                        ' Consecutive rows with the same KEY_NUM_S are looked up only once.
                        ' Because iKy_s starts at 0, a first row with KEY_NUM_S 0 is skipped.
                        If iKy_s <> rowComp.KEY_NUM_S Then
                            iKy_s = rowComp.KEY_NUM_S
                            rsKy = tKy.GetDataByKey(iKy_s)
                            If rsKy.Count > 0 Then
                                ' Fills all five outputs from the msdata row's ss_scode and
                                ' ss_sjcode pair. The pair's name_web, or its j_name, lands in
                                ' oSCode.
                                JwnetM06ToCodeOrNameEx( _
                                        rsKy(0).ss_scode, _
                                        rsKy(0).ss_sjcode, _
                                        oScd, oSnm, oJcd, oJnm, oSCode)

                                ' An exact string comparison, so a difference in spaces or width
                                ' fails the match and the loop moves on.
                                If sName = (oSCode.ToString) Then
                                    GoTo S_Exit
                                Else
                                    ' The outputs are cleared after a mismatch, so the next
                                    ' KEY_NUM_S starts fresh and a failed candidate never survives
                                    ' to the caller.
                                    oScd = ""
                                    oSnm = ""
                                    oJcd = ""
                                    oJnm = ""
                                    oSCode = ""
                                End If
                            End If
                        End If
                    Next
S_Exit:
                    ' Reached after a match or after the loop ends. If the matched pair had no
                    ' positive codes, both are still "" and the bHimo False pass runs as well.
                    If oScd.ToString = "" AndAlso oJcd.ToString = "" Then
                        JwnetLastAndKeyToName( _
                                iKey, sName, sAdr, False, _
                                oScd, oSnm, oJcd, oJnm)
                    End If
                Else
                    ' This pass resolves iKey directly and trusts it only when exactly one msdata
                    ' row exists.
                    rsKy = tKy.GetDataByKey(iKey)
                    If rsKy.Count = 1 Then
                        JwnetM06ToCodeOrNameEx( _
                                        rsKy(0).ss_scode, _
                                        rsKy(0).ss_sjcode, _
                                        oScd, oSnm, oJcd, oJnm, oSCode)
                        ' This check compares sName with oJnm, which is j_name, and not with the
                        ' name_web text the loop uses. A pair whose name_web matches but whose
                        ' j_name differs is replaced by the name-and-address search.
                        If sName <> oJnm.ToString Then
                            JwnetM06ToCodeOrName( _
                                             Nothing, _
                                             sName, _
                                             sAdr, _
                                             oScd, _
                                             oSnm, _
                                             oJcd, _
                                             oJnm, _
                                             Nothing)
                        End If
                    Else
                        ' With sEdi Nothing, JwnetM06ToCodeOrName goes straight to its
                        ' name-and-address query. Its oJnm2 result is discarded, because Nothing
                        ' is passed for it.
                        JwnetM06ToCodeOrName( _
                                             Nothing, _
                                             sName, _
                                             sAdr, _
                                             oScd, _
                                             oSnm, _
                                             oJcd, _
                                             oJnm, _
                                             Nothing)
                    End If
                End If
            End Using

        End Using

    End Sub

    ''' <summary>
    ''' Resolves a waste kind and name pair. It searches by the EDI code sKcd when iKcd is 0, and
    ''' otherwise by (iKcd, iNcd). Exactly one row fills the outputs with the raw column values.
    ''' Anything else leaves them "".
    ''' </summary>
    Public Shared Sub JwnetM102ToName( _
                                           ByVal iKcd As Integer, _
                                           ByVal iNcd As Integer, _
                                           ByVal sKcd As String, _
                                          ByRef oKcd As Object, _
                                          ByRef oKnm As Object, _
                                          ByRef oNcd As Object, _
                                          ByRef oNnm As Object _
                                          )

        '   品目マスタ

        Dim rsAsp As dsSanpaiWEB.m101_inner_m102DataTable = Nothing

        oKcd = ""
        oKnm = ""
        oNcd = ""
        oNnm = ""

        Using tAsp As New dsSanpaiWEBTableAdapters.m101_inner_m102TableAdapter

            '   品目マスタ検索
            If iKcd = 0 Then
                ' iNcd is ignored on this path, and only the EDI text decides the match.
                rsAsp = tAsp.GetDataByEdi(sKcd)
            Else
                rsAsp = tAsp.GetDataByKey(iKcd, iNcd)
            End If

            Select Case rsAsp.Count
                Case 1
                    oKcd = rsAsp(0).kind_code
                    oKnm = rsAsp(0).kind_name
                    oNcd = rsAsp(0).name_code
                    oNnm = rsAsp(0).name
                Case Else
                    oKcd = ""
                    oKnm = ""
                    oNcd = ""
                    oNnm = ""
            End Select
        End Using

        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Works like JwnetM102ToName, but when several rows come back it keeps the one whose name
    ''' equals sName exactly. Zero rows, or several rows with no single name match, leave all
    ''' outputs "".
    ''' </summary>
    Public Shared Sub JwnetM102ToNameEx( _
                                           ByVal iKcd As Integer, _
                                           ByVal iNcd As Integer, _
                                           ByVal sKcd As String, _
                                           ByVal sName As String, _
                                          ByRef oKcd As Object, _
                                          ByRef oKnm As Object, _
                                          ByRef oNcd As Object, _
                                          ByRef oNnm As Object _
                                          )

        '   品目マスタ

        Dim rsAsp As dsSanpaiWEB.m101_inner_m102DataTable = Nothing

        oKcd = ""
        oKnm = ""
        oNcd = ""
        oNnm = ""

        Using tAsp As New dsSanpaiWEBTableAdapters.m101_inner_m102TableAdapter

            '   品目マスタ検索
            If iKcd = 0 Then
                rsAsp = tAsp.GetDataByEdi(sKcd)
            Else
                rsAsp = tAsp.GetDataByKey(iKcd, iNcd)
            End If

            Select Case rsAsp.Count
                Case 1
                        oKcd = rsAsp(0).kind_code
                        oKnm = rsAsp(0).kind_name
                        oNcd = rsAsp(0).name_code
                        oNnm = rsAsp(0).name
                Case Is > 1
                    Dim FindName As DataView = Nothing

                    FindName = rsAsp.DefaultView

                    ' Single quotes are doubled for the RowFilter syntax. For example, sName
                    ' O'Neil becomes the filter name = 'O''Neil'. Without this, the quote would
                    ' end the literal and the filter would fail to parse.
                    FindName.RowFilter = "name = '" + Replace(sName, "'", "''") + "'"

                    ' Two rows with the same name still count as ambiguous, and the outputs are
                    ' cleared.
                    If FindName.Count = 1 Then
                        oKcd = FindName(0)("kind_code")
                        oKnm = FindName(0)("kind_name")
                        oNcd = FindName(0)("name_code")
                        oNnm = FindName(0)("name")
                    Else

                        oKcd = ""
                        oKnm = ""
                        oNcd = ""
                        oNnm = ""
                    End If
                Case Else
                    oKcd = ""
                    oKnm = ""
                    oNcd = ""
                    oNnm = ""
            End Select
        End Using

        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Resolves a classification. It searches by the EDI text sFcd when iFcd is 0, and otherwise by
    ''' iFcd. Only a single row fills oFcd, and oFnm is "" when fg_name is null.
    ''' </summary>
    Public Shared Sub JwnetM11ToName( _
                                           ByVal iFcd As Integer, _
                                           ByVal sFcd As String, _
                                          ByRef oFcd As Object, _
                                          ByRef oFnm As Object _
                                          )

        '   分類マスタ

        Dim rsAsp As dsAspData.m11DataTable = Nothing

        oFcd = ""
        oFnm = ""

        Using tAsp As New dsAspDataTableAdapters.m11TableAdapter

            '   分類マスタ検索
            If iFcd = 0 Then
                rsAsp = tAsp.GetDataByEdi(sFcd)
            Else
                rsAsp = tAsp.GetDataByKey(iFcd)
            End If

            Select Case rsAsp.Count
                Case 1
                    ' fg_code is assigned in its column type, not as text, so oFcd is a number
                    ' when a row is found and "" otherwise.
                    oFcd = rsAsp(0).fg_code
                    If rsAsp(0).Isfg_nameNull() Then
                        oFnm = ""
                    Else
                        oFnm = rsAsp(0).fg_name
                    End If

                Case Else
                    oFcd = ""
                    oFnm = ""
            End Select
        End Using

        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Sub


    ''' <summary>
    ''' Resolves a quantity unit, by EDI number iU when iUcd is 0 and otherwise by iUcd. Exactly one
    ''' row must match, and un_code and un_name are copied as stored.
    ''' </summary>
    Public Shared Sub JwnetM12ToName( _
                                           ByVal iUcd As Integer, _
                                           ByVal iU As Integer, _
                                          ByRef oUcd As Object, _
                                          ByRef oUnm As Object _
                                          )

        '   単位マスタ

        Dim rsAsp As dsAspData.m12DataTable = Nothing

        oUcd = ""
        oUnm = ""

        Using tAsp As New dsAspDataTableAdapters.m12TableAdapter

            '   単位マスタ検索
            If iUcd = 0 Then
                ' iU goes to GetDataByEdi as an Integer. The m11 version above passes a String to
                ' its EDI query.
                rsAsp = tAsp.GetDataByEdi(iU)
            Else
                rsAsp = tAsp.GetDataByKey(iUcd)
            End If

            Select Case rsAsp.Count
                Case 1
                    oUcd = rsAsp(0).un_code
                    oUnm = rsAsp(0).un_name
                Case Else
                    oUcd = ""
                    oUnm = ""
            End Select
        End Using

        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Resolves a company and centre pair, by EDI number iSh when iCcd is 0 and otherwise by (iCcd,
    ''' iScd). The names stay "" when the matching row has nulls.
    ''' </summary>
    Public Shared Sub JwnetM131ToName( _
                                           ByVal iCcd As Integer, _
                                           ByVal iScd As Integer, _
                                           ByVal iSh As Integer, _
                                          ByRef oCcd As Object, _
                                          ByRef oCnm As Object, _
                                          ByRef oScd As Object, _
                                          ByRef oSnm As Object _
                                          )

        '   センターマスタ

        Dim rsAsp As dsSanpaiWEB.m13_inner_m131DataTable = Nothing

        oCcd = ""
        oCnm = ""
        oScd = ""
        oSnm = ""

        ' When iCcd and iSh are both 0 no query runs, and all four outputs stay "".
        If iCcd <> 0 OrElse iSh <> 0 OrElse iSh <> 0 Then
            Using tAsp As New dsSanpaiWEBTableAdapters.m13_inner_m131TableAdapter

                '   センターマスタ検索

                If iCcd = 0 Then
                    ' iScd plays no part in this path. Only the EDI number selects the row.
                    rsAsp = tAsp.GetDataByEdi(iSh)
                Else
                    rsAsp = tAsp.GetDataByKey(iCcd, iScd)
                End If

                Select Case rsAsp.Count
                    Case 1
                        oCcd = rsAsp(0).co_code
                        ' The code fields are copied unconditionally, while each name is copied
                        ' only when not null. A found row can therefore give a code with an empty
                        ' name.
                        If Not rsAsp(0).Isco_nameNull Then
                            oCnm = rsAsp(0).co_name
                        End If
                        oScd = rsAsp(0).sh_code
                        If rsAsp(0).Issh_nameNull() Then
                        Else
                            oSnm = rsAsp(0).sh_name
                        End If
                    Case Else
                        oCcd = ""
                        oCnm = ""
                        oScd = ""
                        oSnm = ""
                End Select
            End Using
        End If

        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Sub


    ''' <summary>
    ''' Resolves a container form, by EDI number iYb when iYcd is 0 and otherwise by iYcd. The
    ''' outputs are filled only when exactly one row matches, with the raw yb_code and yb_name
    ''' values.
    ''' </summary>
    Public Shared Sub JwnetM17ToName( _
                                           ByVal iYcd As Integer, _
                                           ByVal iYb As Integer, _
                                          ByRef oYcd As Object, _
                                          ByRef oYnm As Object _
                                          )

        '   釜入れの形態マスタ

        Dim rsAsp As dsAspData.m17DataTable = Nothing

        oYcd = ""
        oYnm = ""

        Using tAsp As New dsAspDataTableAdapters.m17TableAdapter

            '   釜入れの形態マスタ検索
            If iYcd = 0 Then
                ' On this path iYb alone decides the row. Any value of iYcd other than 0 bypasses
                ' the EDI search completely.
                rsAsp = tAsp.GetDataByEdi(iYb)
            Else
                rsAsp = tAsp.GetDataByKey(iYcd)
            End If

            Select Case rsAsp.Count
                Case 1
                    oYcd = rsAsp(0).yb_code
                    oYnm = rsAsp(0).yb_name
                Case Else
                    oYcd = ""
                    oYnm = ""
            End Select
        End Using

        If Not rsAsp Is Nothing Then
            rsAsp.Dispose()
        End If

    End Sub


    ''' <summary>
    ''' Resolves sHost through DNS and reports whether it succeeded. On success, sRet receives the
    ''' first address as text. On failure sRet is left untouched, so callers should read it only
    ''' when True is returned.
    ''' </summary>
    Public Shared Function GetHostToIp( _
                                      ByVal sHost As String, _
                                      ByRef sRet As String _
                                      ) As Boolean

        'Internet ホスト名からIPアドレスを検索
        Dim bRet As Boolean = False

        Try
            ' GetHostEntry may list IPv6 and IPv4 addresses, and index 0 is whichever the resolver
            ' put first.
            Dim hosts As System.Net.IPAddress() = System.Net.Dns.GetHostEntry(sHost).AddressList
            ' An empty AddressList makes this index throw. The general Catch below turns that into
            ' False.
            sRet = hosts(0).ToString
            bRet = True
        Catch e As System.Net.Sockets.SocketException
            bRet = False
        Catch e As Exception
            bRet = False
        End Try

        Return bRet
    End Function


End Class
