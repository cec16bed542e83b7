''' <summary>
''' コンボボックスのイベント関係
''' </summary>
''' <remarks></remarks>
Public Class CCmbAsp

    ''' <summary>
    ''' M01_KUBUNをコンボボックスにセットする
    ''' </summary>
    ''' <remarks></remarks>
    Shared Sub m01(ByRef pCmb As GrapeCity.Win.Input.Combo)
        ' Every Sub here follows this pattern: a table adapter exists only for the call, its query
        ' result becomes the combo's data source, and the Using block disposes the adapter while
        ' the combo keeps the returned table.
        Using tA As New dsAspComboTableAdapters.m01TableAdapter
            ' The combo is passed ByRef, yet only its properties are set, so the caller's
            ' reference is never replaced.
            With pCmb
                .DataSource = tA.GetDataByCombo
                ' code is the stored value, disp_code is the text shown in the box and name is the
                ' description, so the selected value stays the code whatever is displayed.
                .ValueMember = "code"
                .DisplayMember = "disp_code"
                .DescriptionMember = "name"
            End With
        End Using
    End Sub
    Shared Sub m01Ex(ByRef pCmb As GrapeCity.Win.Input.Combo)
        Using tA As New dsAspComboTableAdapters.m01TableAdapter
            With pCmb
                ' Differs from m01 only in the query, GetDataByComboEx instead of GetDataByCombo;
                ' the column mapping is the same.
                .DataSource = tA.GetDataByComboEx
                .ValueMember = "code"
                .DisplayMember = "disp_code"
                .DescriptionMember = "name"
            End With
        End Using
    End Sub


    Shared Sub m04(ByRef pCmb As GrapeCity.Win.Input.Combo, ByVal iTcd As Integer)
        Using tA As New dsAspComboTableAdapters.m04TableAdapter
            With pCmb
                ' iTcd is handed straight to the query as its filter, so the list holds only the
                ' rows returned for that key; its value is not checked here.
                .DataSource = tA.GetDataByCombo(iTcd)
                .ValueMember = "code"
                .DisplayMember = "disp_code"
                .DescriptionMember = "name"
            End With
        End Using
    End Sub

    Shared Sub m101(ByRef pCmb As GrapeCity.Win.Input.Combo)
        Using tA As New dsAspComboTableAdapters.m101TableAdapter
            With pCmb
                ' No DescriptionMember is set, so no separate description column is bound. Kind
                ' loads the same adapter and adds name as the description.
                .DataSource = tA.GetData()
                .ValueMember = "code"
                .DisplayMember = "name"
            End With
        End Using
    End Sub
    Shared Sub m101Ex(ByRef pCmb As GrapeCity.Win.Input.Combo)
        Using tA As New dsAspComboTableAdapters.m101TableAdapter
            With pCmb
                .DataSource = tA.GetData()
                .ValueMember = "code"
                ' Same data as m101, but both the shown text and the description use name_ex
                ' instead of name.
                .DisplayMember = "name_ex"
                .DescriptionMember = "name_ex"
            End With
        End Using
    End Sub

    '商品区分カナ検索データセット追加 2006/05/19
    Public Shared Sub m10_Inner_m101(ByVal pCmb As GrapeCity.Win.Input.Combo, ByVal iMkbn As Integer)
        ' Takes the combo ByVal rather than ByRef; since only properties are set, callers see the
        ' same result either way.
        Using tA As New dsAspComboTableAdapters.m10_inner_m101TableAdapter
            With pCmb
                ' Rows are filtered by iMkbn through GetDataByMkbn of the m10_inner_m101 adapter.
                .DataSource = tA.GetDataByMkbn(iMkbn)
                .ValueMember = "code"
                .DisplayMember = "disp_code"
                .DescriptionMember = "name"
            End With
        End Using
    End Sub

    Shared Sub m102(ByRef pCmb As GrapeCity.Win.Input.Combo, ByVal iKcd As Integer)
        Using tA As New dsAspComboTableAdapters.m102TableAdapter
            With pCmb
                ' The shown text and the description are both name. m102Ex shows name_ex with the
                ' same query, and m102Ext also switches to GetDataByComboEx.
                .DataSource = tA.GetDataByCombo(iKcd)
                .ValueMember = "code"
                .DisplayMember = "name"
                .DescriptionMember = "name"
            End With
        End Using
    End Sub
    Shared Sub m102Ex(ByRef pCmb As GrapeCity.Win.Input.Combo, ByVal iKcd As Integer)
        Using tA As New dsAspComboTableAdapters.m102TableAdapter
            With pCmb
                .DataSource = tA.GetDataByCombo(iKcd)
                .ValueMember = "code"
                .DisplayMember = "name_ex"
                .DescriptionMember = "name_ex"
            End With
        End Using
    End Sub

    '修正区分カナ検索データセット追加 2006.12.20
    Shared Sub m102Ext(ByRef pCmb As GrapeCity.Win.Input.Combo, ByVal iKcd As Integer)
        Using tA As New dsAspComboTableAdapters.m102TableAdapter
            With pCmb
                ' The only difference from m102Ex is this query method; the key iKcd and the
                ' column mapping stay the same.
                .DataSource = tA.GetDataByComboEx(iKcd)
                .ValueMember = "code"
                .DisplayMember = "name_ex"
                .DescriptionMember = "name_ex"
            End With
        End Using
    End Sub

    ''' <summary>
    ''' 種類（品名基本マスタ m101）をコンボボックスにセットする
    ''' </summary>
    Shared Sub Kind(ByRef pCmb As GrapeCity.Win.Input.Combo)
        Using tA As New dsAspComboTableAdapters.m101TableAdapter
            With pCmb
                ' Binds like m101, but with name also set as the description.
                .DataSource = tA.GetData()
                .ValueMember = "code"
                .DisplayMember = "name"
                .DescriptionMember = "name"
            End With
        End Using
    End Sub

    ''' <summary>
    ''' 種類 iKcd の名称（品名マスタ m102）をコンボボックスにセットする
    ''' </summary>
    Shared Sub Nam(ByRef pCmb As GrapeCity.Win.Input.Combo, ByVal iKcd As Integer)
        Using tA As New dsAspComboTableAdapters.m102TableAdapter
            With pCmb
                ' Same query and columns as m102, so both Subs fill the combo identically for a
                ' given iKcd.
                .DataSource = tA.GetDataByCombo(iKcd)
                .ValueMember = "code"
                .DisplayMember = "name"
                .DescriptionMember = "name"
            End With
        End Using
    End Sub

    Shared Sub m11(ByRef pCmb As GrapeCity.Win.Input.Combo)
        Using tA As New dsAspComboTableAdapters.m11TableAdapter
            With pCmb
                ' m11, m131 and m17 bind only the value and display members, so these combos carry
                ' no description.
                .DataSource = tA.GetData()
                .ValueMember = "code"
                .DisplayMember = "name"
            End With
        End Using
    End Sub

    Shared Sub m131(ByRef pCmb As GrapeCity.Win.Input.Combo, ByVal iKey As Integer)
        Using tA As New dsAspComboTableAdapters.m131TableAdapter
            With pCmb
                ' iKey is passed to GetDataByCombo as its only filter.
                .DataSource = tA.GetDataByCombo(iKey)
                .ValueMember = "code"
                .DisplayMember = "name"
            End With
        End Using
    End Sub

    Shared Sub m17(ByRef pCmb As GrapeCity.Win.Input.Combo)
        Using tA As New dsAspComboTableAdapters.m17TableAdapter
            With pCmb
                .DataSource = tA.GetData()
                .ValueMember = "code"
                .DisplayMember = "name"
            End With
        End Using
    End Sub

    Shared Sub RalbetoCode(ByRef pCmb As GrapeCity.Win.Input.Combo, ByVal iCode As Integer)
        Using tA As New dsAspComboTableAdapters.RALBETO_CODETableAdapter
            With pCmb
                ' iCode filters the RALBETO_CODE rows that the combo lists.
                .DataSource = tA.GetDataByCombo(iCode)
                ' RALBETO_CODE uses the columns code_no and code_name instead of code and name.
                .ValueMember = "code_no"
                .DisplayMember = "code_name"
            End With
        End Using
    End Sub

#Region " M03_KAKE_KBN Combo "

    Shared Sub m03(ByRef pCmb As GrapeCity.Win.Input.Combo)
        Using tA As New dsAspComboTableAdapters.m03TableAdapter
            With pCmb
                ' Uses the same code, disp_code and name mapping as m01, on the m03 adapter's
                ' combo query.
                .DataSource = tA.GetDataByCombo
                .ValueMember = "code"
                .DisplayMember = "disp_code"
                .DescriptionMember = "name"
            End With
        End Using
    End Sub

#End Region

#Region " M05_EDI_KBN Combo "

    Shared Sub m05(ByRef pCmb As GrapeCity.Win.Input.Combo)
        Using tA As New dsAspComboTableAdapters.m05EDITableAdapter
            With pCmb
                ' GetData takes no key here, so every call lists whatever the m05EDI query
                ' returns.
                .DataSource = tA.GetData
                .ValueMember = "code"
                .DisplayMember = "disp_code"
                .DescriptionMember = "name"
            End With
        End Using
    End Sub

#End Region

#Region " M06_EDI_SAKI Combo "

    Shared Sub m06(ByRef pCmb As GrapeCity.Win.Input.Combo, ByVal intKey As Integer)
        Using tA As New dsAspComboTableAdapters.m06EDITableAdapter
            With pCmb
                ' intKey is the only argument to this adapter's GetData, so the EDI list depends
                ' on the chosen key.
                .DataSource = tA.GetData(intKey)
                .ValueMember = "code"
                .DisplayMember = "disp_code"
                .DescriptionMember = "name"
            End With
        End Using
    End Sub

#End Region

#Region " M101_SHOHIN Combo "
    'EDI商品名
    Shared Sub m101EDI(ByRef pCmb As GrapeCity.Win.Input.Combo)
        Using tA As New dsAspComboTableAdapters.m101EDITableAdapter
            With pCmb
                ' EDI product rows are listed with disp_code shown and name as the description,
                ' the same columns as m01.
                .DataSource = tA.GetData()
                .ValueMember = "code"
                .DisplayMember = "disp_code"
                .DescriptionMember = "name"
            End With
        End Using
    End Sub
    'EDI単位名
    Shared Sub m102EDI(ByRef pCmb As GrapeCity.Win.Input.Combo, ByVal intKey As Integer)
        Using tA As New dsAspComboTableAdapters.m102EDITableAdapter
            With pCmb
                ' intKey selects the rows. The shown column is disp_code, so name appears only as
                ' the description.
                .DataSource = tA.GetData(intKey)
                .ValueMember = "code"
                .DisplayMember = "disp_code"  '2007.05.23 未出荷リストのEDI項目で単位名を表示していたため変更
                .DescriptionMember = "name"
            End With
        End Using
    End Sub

#End Region

#Region " M11_JYUTYU_TANTO Combo "

    Public Shared Sub m13EDI(ByRef pCmb As GrapeCity.Win.Input.Combo)
        Using tA As New dsAspComboTableAdapters.m13EDITableAdapter
            With pCmb
                ' Although placed in the M11 region, this Sub loads the m13EDI adapter and binds
                ' only code and name.
                .DataSource = tA.GetData
                .ValueMember = "code"
                .DisplayMember = "name"
            End With
        End Using
    End Sub

#End Region

#Region " M131_JOGAI Combo "

    Shared Sub m131EDI(ByRef pCmb As GrapeCity.Win.Input.Combo, ByVal intKey As Integer)
        Using tA As New dsAspComboTableAdapters.m131EDITableAdapter
            With pCmb
                ' intKey filters the rows, and only code and name are bound, with no description.
                .DataSource = tA.GetData(intKey)
                .ValueMember = "code"

                .DisplayMember = "name"
            End With
        End Using
    End Sub

#End Region

End Class
