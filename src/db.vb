' Builds household money-planning records as new rows in caller-supplied ADO.NET DataTables, with
' one insert method per table layout. Every method calls NewRow on the table it is given, so the
' row takes that table's schema, then stamps the shared family_no and fam_pat_no fields into the
' two key columns, copies its parameters by position into named columns, and appends the row with
' Rows.Add. The only state the methods share is those two public fields, which the caller sets
' before calling and which are read afresh on each call. No database I/O happens here: rows stay
' pending in the table until other code saves them. Each insert_e method pairs with a method of
' the same stem and adds one trailing integer column, emergency_no or emergency_pat_no;
' insert_darrd, insert_c1arrd and insert_c2arrd write that kind of column too.
Imports System.Data.SqlServerCe
Imports System.Data.SqlDbType
Imports System.Data.SqlClient

''' <summary>
''' One instance can fill many tables for the same family and pattern: set family_no and fam_pat_no
''' once, then call any mix of insert methods, each with the table that matches its column names.
''' </summary>
Public Class db
    Public obj As Object = New Common
    Public DesKey As Byte()
    Public DesIV As Byte()
    Public CryptData As Byte()
    Protected wk As String
    ''' <summary>
    ''' Written into the family_no column of every row this class builds; an Integer field starts at
    ''' 0, so rows added before it is set carry family 0.
    ''' </summary>
    Public family_no As Integer
    ''' <summary>
    ''' Copied into each row's fami_pat_no column; the field and the column are spelled differently,
    ''' so a text search for one will not find the other.
    ''' </summary>
    Public fam_pat_no As Integer

    ''' <summary>
    ''' Appends one row from five positional values: n1 fin_asset_no, n2 year, n3 values, n4
    ''' interest, n5 pat_flg. Example: with family_no 3 and fam_pat_no 1, insert_fi(dt, 2, 2030,
    ''' 150.5, 0.02, 0) adds the row 3, 1, 2, 2030, 150.5, 0.02, 0.
    ''' </summary>
    Sub insert_fi(ByVal dt As DataTable, ByVal n1 As Integer, ByVal n2 As Integer, ByVal n3 As Double, ByVal n4 As Double, ByVal n5 As Integer)    '金融資産
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        ' The new row is detached and shaped by dt's own columns, so every name written below must
        ' exist in dt or the indexer throws ArgumentException. A value the column cannot convert
        ' to its DataType also throws, and in both cases dt is left without the row.
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("fin_asset_no") = n1
        dr("year") = n2
        dr("values") = n3
        dr("interest") = n4
        ' Nothing reaches dt until the Add that follows; if dt has a primary key and this key
        ' combination is already present, Add throws ConstraintException while constraints are
        ' enforced, and the table stays as it was.
        dr("pat_flg") = n5
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Same pattern with a string in the second slot: n1 loan_no, s2 loan_mno, n3 year, n4 values.
    ''' Example: insert_lo(dt, 1, "A", 2031, 500) adds family, pattern, 1, "A", 2031, 500.
    ''' </summary>
    Sub insert_lo(ByVal dt As DataTable, ByVal n1 As Integer, ByVal s2 As String, ByVal n3 As Integer, ByVal n4 As Double)  '借入額
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("loan_no") = n1
        dr("loan_mno") = s2
        dr("year") = n3
        dr("values") = n4
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Same four-value layout as insert_lo, written to damage_ins_no, insure_fs_no, year and
    ''' values; insert_eda is its counterpart with a trailing emergency_no.
    ''' </summary>
    Sub insert_da(ByVal dt As DataTable, ByVal n1 As Integer, ByVal s2 As String, ByVal n3 As Integer, ByVal n4 As Double)    '損保
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("damage_ins_no") = n1
        dr("insure_fs_no") = s2
        dr("year") = n3
        dr("values") = n4
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Same four-value layout again, into life_ins_no, insure_fsno, year and values; the string
    ''' column name here has no underscore before no, unlike insert_da's.
    ''' </summary>
    Sub insert_li(ByVal dt As DataTable, ByVal n1 As Integer, ByVal s2 As String, ByVal n3 As Integer, ByVal n4 As Double)    '生命保険
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("life_ins_no") = n1
        dr("insure_fsno") = s2
        dr("year") = n3
        dr("values") = n4
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Takes two strings between the number and the year: n1 all_incomeno, s2 all_in_type_no, s3
    ''' all_ins_fs_no, n4 year, n5 values. Swapping s2 and s3 compiles without complaint and stores
    ''' them in the wrong columns.
    ''' </summary>
    Sub insert_all(ByVal dt As DataTable, ByVal n1 As Integer, ByVal s2 As String, ByVal s3 As String, ByVal n4 As Integer, ByVal n5 As Double) '就業収入
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("all_incomeno") = n1
        dr("all_in_type_no") = s2
        dr("all_ins_fs_no") = s3
        dr("year") = n4
        dr("values") = n5
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Same five-value layout as insert_all, into oth_income_no, oth_in_type_no, oth_in_fs_no, year
    ''' and values.
    ''' </summary>
    Sub insert_oth(ByVal dt As DataTable, ByVal n1 As Integer, ByVal s2 As String, ByVal s3 As String, ByVal n4 As Integer, ByVal n5 As Double)  'その他の就業収入
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("oth_income_no") = n1
        dr("oth_in_type_no") = s2
        dr("oth_in_fs_no") = s3
        dr("year") = n4
        dr("values") = n5
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Five-value layout into re_inerd_no, re_interd_mno, re_interd_fs_no, year and values;
    ''' insert_erei writes its first value to re_interd_no, so the two target tables need
    ''' differently named first columns.
    ''' </summary>
    Sub insert_rei(ByVal dt As DataTable, ByVal n1 As Integer, ByVal s2 As String, ByVal s3 As String, ByVal n4 As Integer, ByVal n5 As Double)  '再任用
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("re_inerd_no") = n1
        dr("re_interd_mno") = s2
        dr("re_interd_fs_no") = s3
        dr("year") = n4
        dr("values") = n5
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Five-value layout into tmp_income_no, tmp_income_mno, tmp_income_fs_no, year and values;
    ''' insert_etmp uses tmp_imcome_no and tmp_imcome_mno for its first two columns.
    ''' </summary>
    Sub insert_tmp(ByVal dt As DataTable, ByVal n1 As Integer, ByVal s2 As String, ByVal s3 As String, ByVal n4 As Integer, ByVal n5 As Double)  '臨時収入
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("tmp_income_no") = n1
        dr("tmp_income_mno") = s2
        dr("tmp_income_fs_no") = s3
        dr("year") = n4
        dr("values") = n5
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Five-value layout into ano_imcome_no, ano_imcome_name, ano_imcome_fs_no, year and values;
    ''' insert_eano writes ano_imcome_mno and ano_income_fs_no instead of the last two names.
    ''' </summary>
    Sub insert_ano(ByVal dt As DataTable, ByVal n1 As Integer, ByVal s2 As String, ByVal s3 As String, ByVal n4 As Integer, ByVal n5 As Double)  'その他の収入
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("ano_imcome_no") = n1
        dr("ano_imcome_name") = s2
        dr("ano_imcome_fs_no") = s3
        dr("year") = n4
        dr("values") = n5
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Three-value layout: n1 soc_ins_no, n2 year, n3 into value (singular), not values as in most
    ''' other methods, so the target table needs a column named value.
    ''' </summary>
    Sub insert_so(ByVal dt As DataTable, ByVal n1 As Integer, ByVal n2 As Integer, ByVal n3 As Double)   '社会保険料
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("soc_ins_no") = n1
        dr("year") = n2
        dr("value") = n3
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Three-value layout into tax_no, then n2 into the column yaer and n3 into value; the year
    ''' column name written here differs from the one insert_etax writes.
    ''' </summary>
    Sub insert_tax(ByVal dt As DataTable, ByVal n1 As Integer, ByVal n2 As Integer, ByVal n3 As Double)   '税金
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("tax_no") = n1
        dr("yaer") = n2
        dr("value") = n3
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Three-value layout: n1 payment_no, n2 year, n3 values.
    ''' </summary>
    Sub insert_pay(ByVal dt As DataTable, ByVal n1 As Integer, ByVal n2 As Integer, ByVal n3 As Double) '詳細な支出
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("payment_no") = n1
        dr("year") = n2
        dr("values") = n3
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Ten positional values: n1 Year, n2 loan_val (Double), n3 insurance, n4 pf_ce_all, n5
    ''' property_tax, n6 aid_val, n7 house_all (Integers), n8 house_oth (Double), n9 house_no, n10
    ''' down_payment. Because most slots are Integer, a fractional amount passed to n3 to n7 is
    ''' rounded by Visual Basic before it reaches the row.
    ''' </summary>
    Sub insert_hou(ByVal dt As DataTable, ByVal n1 As Integer, ByVal n2 As Double, ByVal n3 As Integer, ByVal n4 As Integer, ByVal n5 As Integer, ByVal n6 As Integer, ByVal n7 As Integer, ByVal n8 As Double, ByVal n9 As Integer, ByVal n10 As Integer)   '住宅
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("Year") = n1
        dr("loan_val") = n2
        dr("insurance") = n3
        dr("pf_ce_all") = n4
        dr("property_tax") = n5
        dr("aid_val") = n6
        dr("house_all") = n7
        dr("house_oth") = n8
        dr("house_no") = n9
        dr("down_payment") = n10
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Three-value layout: n1 durable_goods_no, n2 year, n3 values.
    ''' </summary>
    Sub insert_dur(ByVal dt As DataTable, ByVal n1 As Integer, ByVal n2 As Integer, ByVal n3 As Double) '耐久消費財
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("durable_goods_no") = n1
        dr("year") = n2
        dr("values") = n3
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Three-value layout: n1 leisure_no, n2 year, n3 values.
    ''' </summary>
    Sub insert_lei(ByVal dt As DataTable, ByVal n1 As Integer, ByVal n2 As Integer, ByVal n3 As Double)   '余暇支出
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("leisure_no") = n1
        dr("year") = n2
        dr("values") = n3
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Three-value layout: n1 second_life_no, n2 year, n3 values.
    ''' </summary>
    Sub insert_sec(ByVal dt As DataTable, ByVal n1 As Integer, ByVal n2 As Integer, ByVal n3 As Double)    '第2の人生
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("second_life_no") = n1
        dr("year") = n2
        dr("values") = n3
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Four-value layout: n1 child_edu_no, s2 child_edu_fs_no, n3 year, n4 values.
    ''' </summary>
    Sub insert_chie(ByVal dt As DataTable, ByVal n1 As Integer, ByVal s2 As String, ByVal n3 As Integer, ByVal n4 As Double)   '子供教育
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("child_edu_no") = n1
        dr("child_edu_fs_no") = s2
        dr("year") = n3
        dr("values") = n4
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Four-value layout: n1 child_mar_no, s2 child_mar_fs_no, n3 year, n4 values.
    ''' </summary>
    Sub insert_chim(ByVal dt As DataTable, ByVal n1 As Integer, ByVal s2 As String, ByVal n3 As Integer, ByVal n4 As Double) '子供結婚
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("child_mar_no") = n1
        dr("child_mar_fs_no") = s2
        dr("year") = n3
        dr("values") = n4
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Ten values: n1 surpen_fai_no, n2 year, then four Doubles into the surv_ columns and four
    ''' into the matching dis_ columns in the same order (base_pension, base_child, emp_pension,
    ''' add_pension). Example: n3 to n6 set the survivor amounts and n7 to n10 set the disability
    ''' amounts.
    ''' </summary>
    Sub insert_surp(ByVal dt As DataTable, ByVal n1 As Integer, ByVal n2 As Integer, ByVal n3 As Double, ByVal n4 As Double, ByVal n5 As Double, ByVal n6 As Double, ByVal n7 As Double, ByVal n8 As Double, ByVal n9 As Double, ByVal n10 As Double) '遺族・障害金額
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("surpen_fai_no") = n1
        dr("year") = n2
        dr("surv_base_pension") = n3
        dr("surv_base_child") = n4
        dr("surv_emp_pension") = n5
        dr("surv_add_pension") = n6
        dr("dis_base_pension") = n7
        dr("dis_base_child") = n8
        dr("dis_emp_pension") = n9
        dr("dis_add_pension") = n10
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Five values: n1 bus_bene_no, s2 bus_bene_fs_no, n3 year, n4 values, n5 age_period as an
    ''' Integer.
    ''' </summary>
    Sub insert_busd(ByVal dt As DataTable, ByVal n1 As Integer, ByVal s2 As String, ByVal n3 As Integer, ByVal n4 As Double, ByVal n5 As Integer)  '個人事業主 損益計算書
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("bus_bene_no") = n1
        dr("bus_bene_fs_no") = s2
        dr("year") = n3
        dr("values") = n4
        dr("age_period") = n5
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Shares insert_busd's first four columns but ends with n5 as a Double into values_all instead
    ''' of age_period, so the two target tables differ only in their last column.
    ''' </summary>
    Sub insert_busc(ByVal dt As DataTable, ByVal n1 As Integer, ByVal s2 As String, ByVal n3 As Integer, ByVal n4 As Double, ByVal n5 As Double)   '個人事業主 資金収支書
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("bus_bene_no") = n1
        dr("bus_bene_fs_no") = s2
        dr("year") = n3
        dr("values") = n4
        dr("values_all") = n5
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Like insert_rei plus n6 into emergency_no, and its first column is re_interd_no rather than
    ''' re_inerd_no.
    ''' </summary>
    Sub insert_erei(ByVal dt As DataTable, ByVal n1 As Integer, ByVal s2 As String, ByVal s3 As String, ByVal n4 As Integer, ByVal n5 As Double, ByVal n6 As Integer)  '再任用
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("re_interd_no") = n1
        dr("re_interd_mno") = s2
        dr("re_interd_fs_no") = s3
        dr("year") = n4
        dr("values") = n5
        dr("emergency_no") = n6
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Like insert_tmp plus n6 into emergency_no; its first two column names use the imcome
    ''' spelling while the third uses income.
    ''' </summary>
    Sub insert_etmp(ByVal dt As DataTable, ByVal n1 As Integer, ByVal s2 As String, ByVal s3 As String, ByVal n4 As Integer, ByVal n5 As Double, ByVal n6 As Integer) '臨時収入
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("tmp_imcome_no") = n1
        dr("tmp_imcome_mno") = s2
        dr("tmp_income_fs_no") = s3
        dr("year") = n4
        dr("values") = n5
        dr("emergency_no") = n6
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Like insert_ano plus n6 into emergency_no, with the second and third values going to
    ''' ano_imcome_mno and ano_income_fs_no.
    ''' </summary>
    Sub insert_eano(ByVal dt As DataTable, ByVal n1 As Integer, ByVal s2 As String, ByVal s3 As String, ByVal n4 As Integer, ByVal n5 As Double, ByVal n6 As Integer)  'その他の収入
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("ano_imcome_no") = n1
        dr("ano_imcome_mno") = s2
        dr("ano_income_fs_no") = s3
        dr("year") = n4
        dr("values") = n5
        dr("emergency_no") = n6
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Like insert_so plus n4 into emergency_no; the amount still goes to value (singular).
    ''' </summary>
    Sub insert_eso(ByVal dt As DataTable, ByVal n1 As Integer, ByVal n2 As Integer, ByVal n3 As Double, ByVal n4 As Integer)   '社会保険料
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("soc_ins_no") = n1
        dr("year") = n2
        dr("value") = n3
        dr("emergency_no") = n4
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Like insert_tax plus n4 into emergency_no, but the year goes to a column named year, not
    ''' yaer.
    ''' </summary>
    Sub insert_etax(ByVal dt As DataTable, ByVal n1 As Integer, ByVal n2 As Integer, ByVal n3 As Double, ByVal n4 As Integer) '税金
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("tax_no") = n1
        dr("year") = n2
        dr("value") = n3
        dr("emergency_no") = n4
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Like insert_lo plus n5 into emergency_no, except the first value goes to eme_loan_no instead
    ''' of loan_no.
    ''' </summary>
    Sub insert_elo(ByVal dt As DataTable, ByVal n1 As Integer, ByVal s2 As String, ByVal n3 As Integer, ByVal n4 As Double, ByVal n5 As Integer)   '借入額
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("eme_loan_no") = n1
        dr("loan_mno") = s2
        dr("year") = n3
        dr("values") = n4
        dr("emergency_no") = n5
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Like insert_da plus n5 into emergency_no, with the first value in eme_damage_ins_no.
    ''' </summary>
    Sub insert_eda(ByVal dt As DataTable, ByVal n1 As Integer, ByVal s2 As String, ByVal n3 As Integer, ByVal n4 As Double, ByVal n5 As Integer)    '損保
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("eme_damage_ins_no") = n1
        dr("insure_fs_no") = s2
        dr("year") = n3
        dr("values") = n4
        dr("emergency_no") = n5
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Like insert_li plus n5 into emergency_no, with the first value in eme_life_ins_no;
    ''' insure_fsno keeps insert_li's spelling.
    ''' </summary>
    Sub insert_eli(ByVal dt As DataTable, ByVal n1 As Integer, ByVal s2 As String, ByVal n3 As Integer, ByVal n4 As Double, ByVal n5 As Integer)  '生命保険
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("eme_life_ins_no") = n1
        dr("insure_fsno") = s2
        dr("year") = n3
        dr("values") = n4
        dr("emergency_no") = n5
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Eleven values in the same order as insert_hou except that emergency_no is n10 and
    ''' down_payment moves to n11, and the year column here is year rather than Year. Example: a
    ''' call copied from insert_hou with one extra argument appended would put the down payment into
    ''' emergency_no.
    ''' </summary>
    Sub insert_ehou(ByVal dt As DataTable, ByVal n1 As Integer, ByVal n2 As Double, ByVal n3 As Integer, ByVal n4 As Integer, ByVal n5 As Integer, ByVal n6 As Integer, ByVal n7 As Integer, ByVal n8 As Double, ByVal n9 As Integer, ByVal n10 As Integer, ByVal n11 As Integer)   '住宅
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("year") = n1
        dr("loan_val") = n2
        dr("insurance") = n3
        dr("pf_ce_all") = n4
        dr("property_tax") = n5
        dr("aid_val") = n6
        dr("house_all") = n7
        dr("house_oth") = n8
        dr("house_no") = n9
        dr("emergency_no") = n10
        dr("down_payment") = n11
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Like insert_dur plus n4 into emergency_no.
    ''' </summary>
    Sub insert_edur(ByVal dt As DataTable, ByVal n1 As Integer, ByVal n2 As Integer, ByVal n3 As Double, ByVal n4 As Integer)  '耐久消費財
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("durable_goods_no") = n1
        dr("year") = n2
        dr("values") = n3
        dr("emergency_no") = n4
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Like insert_lei plus n4, but into emergency_pat_no rather than the emergency_no used by most
    ''' insert_e methods.
    ''' </summary>
    Sub insert_elei(ByVal dt As DataTable, ByVal n1 As Integer, ByVal n2 As Integer, ByVal n3 As Double, ByVal n4 As Integer)  '余暇支出
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("leisure_no") = n1
        dr("year") = n2
        dr("values") = n3
        dr("emergency_pat_no") = n4
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Like insert_sec plus n4 into emergency_pat_no.
    ''' </summary>
    Sub insert_esec(ByVal dt As DataTable, ByVal n1 As Integer, ByVal n2 As Integer, ByVal n3 As Double, ByVal n4 As Integer)      '第2の人生
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("second_life_no") = n1
        dr("year") = n2
        dr("values") = n3
        dr("emergency_pat_no") = n4
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Has no category number: only the key pair, n1 year, n2 values and n3 emergency_pat_no, so
    ''' rows differ only by year and pattern within a family.
    ''' </summary>
    Sub insert_darrd(ByVal dt As DataTable, ByVal n1 As Integer, ByVal n2 As Double, ByVal n3 As Integer)    '退職一時金
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("year") = n1
        dr("values") = n2
        dr("emergency_pat_no") = n3
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Same three-value shape as insert_darrd, but the pattern number goes to a column spelled
    ''' emergecy_pat_no, which the target table must match exactly.
    ''' </summary>
    Sub insert_c1arrd(ByVal dt As DataTable, ByVal n1 As Integer, ByVal n2 As Double, ByVal n3 As Integer)   '教育資金一時等の引き出し額 使った年
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("year") = n1
        dr("values") = n2
        dr("emergecy_pat_no") = n3
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Column for column identical to insert_c1arrd; only the table passed in decides which kind of
    ''' amount the row holds, so passing the wrong table is not detected here.
    ''' </summary>
    Sub insert_c2arrd(ByVal dt As DataTable, ByVal n1 As Integer, ByVal n2 As Double, ByVal n3 As Integer)   '教育資金一時等の引き出し額 残額
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("year") = n1
        dr("values") = n2
        dr("emergecy_pat_no") = n3
        '
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Like insert_chie plus n5 into emergency_pat_no.
    ''' </summary>
    Sub insert_echie(ByVal dt As DataTable, ByVal n1 As Integer, ByVal s2 As String, ByVal n3 As Integer, ByVal n4 As Double, ByVal n5 As Integer)    '子供教育
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("child_edu_no") = n1
        dr("child_edu_fs_no") = s2
        dr("year") = n3
        dr("values") = n4
        dr("emergency_pat_no") = n5
        '
        dt.Rows.Add(dr)
    End Sub


    ''' <summary>
    ''' Like insert_chim plus n5 into emergency_pat_no; the row is added to dt only after all six
    ''' columns are set, so a bad column name leaves dt unchanged.
    ''' </summary>
    Sub insert_echim(ByVal dt As DataTable, ByVal n1 As Integer, ByVal s2 As String, ByVal n3 As Integer, ByVal n4 As Double, ByVal n5 As Integer)  '子供結婚
        Dim ds As New moneyDataSet
        '登録するレコードの領域を取得する
        Dim dr As DataRow
        dr = dt.NewRow
        '
        dr("family_no") = Me.family_no
        dr("fami_pat_no") = Me.fam_pat_no
        dr("child_mar_no") = n1
        dr("child_mar_fs_no") = s2
        dr("year") = n3
        dr("values") = n4
        dr("emergency_pat_no") = n5
        '
        dt.Rows.Add(dr)
    End Sub

End Class
