Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "反映 もしもの時"

    ''' <summary>
    ''' 障害＆遺族厚生年金（surpen_faiyear_tbl、円）：surpen_fai_no 1 は本人、2 は配偶者の記録で、基準年にその人が
    ''' 亡くなった場合の遺族年金と、障害を負った場合の障害年金を年ごとに作る。額は disurv_mst と資金収支表の式による。
    ''' 遺族基礎年金は18歳までの子がいる年に surv_base_val、子の加算は2人目まで surv_chi1_val、3人目から
    ''' surv_chi2_val。遺族厚生年金は平均標準報酬（万円）×乗率／1000×月数の2期間の和の3/4（2つの式の大きい方）、
    ''' 30歳未満で子のない遺族は5年間。中高齢寡婦加算は子のない遺族が40歳を超え64歳までの年に surv_elderly。
    ''' 障害基礎年金は dis_base_val と子の加算、障害厚生年金は同じ報酬比例（3/4 なし）、配偶者加給は配偶者が65歳に
    ''' なる年の前まで dis_add_val。taxable が「はい」の記録は 0。遺族の分は遺族が、障害の分は本人（記録の人）が
    ''' 100歳になる年まで。
    ''' </summary>
    Private Sub cf_surpen_fai()
        ' The year table is cleared before rebuilding, so each call replaces earlier rows instead
        ' of adding to them. New rows collect in dt and are written only once, by cf_save at the
        ' end.
        cf_del("surpen_faiyear_tbl")
        Dim dt As New moneyDataSet.surpen_faiyear_tblDataTable
        Dim mst As DataTable = Disurv_mstTableAdapter.GetData()
        ' Without a master row there are no rates or fixed amounts to use, so the routine returns
        ' right after the delete and the year table stays empty.
        If mst.Rows.Count = 0 Then
            Exit Sub
        End If
        ' Only the first master row is read; every rate, base amount and child addition below
        ' comes from m.
        Dim m As DataRow = mst.Rows(0)

        '子供１～８が0歳になる年と18歳になる年
        Dim children() As String = {"子供１", "子供２", "子供３", "子供４", "子供５", "子供６", "子供７", "子供８"}
        ' Index c (0 to 7) matches the slot in children; cf_children reads both arrays at the same
        ' index and treats a birth year of 0 as no child.
        Dim child_birth_year(7) As Integer
        Dim child_18_year(7) As Integer
        For c As Integer = 0 To 7
            child_birth_year(c) = CInt(family_age_status_r(children(c), 0))
            child_18_year(c) = CInt(family_age_status_r(children(c), 18))
        Next

        ' Each record is worked out on its own, and n is written into every row it produces so the
        ' two people's results stay apart.
        For Each r As DataRow In cf_rows("surpen_fai_tbl").Rows
            Dim n As Integer = cf_val(r, "surpen_fai_no")
            ' Only 1 and 2 have a meaning for Choose below; any other number would make Choose
            ' return Nothing, so those records are skipped.
            If n <> 1 And n <> 2 Then Continue For
            ' Choose is 1-based: n = 1 makes the record holder 本人 and the survivor 配偶者, and n = 2
            ' swaps them. All survivor ages below are taken from spo.
            Dim self As String = Choose(n, "本人", "配偶者")
            Dim spo As String = Choose(n, "配偶者", "本人")
            Dim spo_30 As Integer = CInt(family_age_status_r(spo, 30))
            Dim spo_40 As Integer = CInt(family_age_status_r(spo, 40))
            Dim spo_64 As Integer = CInt(family_age_status_r(spo, 64))
            Dim spo_65 As Integer = CInt(family_age_status_r(spo, 65))
            ' spo_65 and spo_100 are later compared with 0, so a survivor with no year for those
            ' ages gets no spouse addition and no survivor amounts.
            Dim spo_100 As Integer = CInt(family_age_status_r(spo, 100))
            Dim self_100 As Integer = CInt(family_age_status_r(self, 100))
            ' When this flag is set, the earnings block and both yearly branches are skipped, so
            ' the record produces no rows at all.
            Dim taxable As Boolean = cf_str(r, "taxable") = "はい"

            '報酬比例部分（年額、円）
            Dim earn1 As Double = cf_val(r, "mon_ave_earn")
            Dim earn2 As Double = cf_val(r, "mon_ave_earn2")
            Dim mon1 As Double = cf_val(r, "ins_pension_age")
            Dim mon2 As Double = cf_val(r, "ins_pension_age2")
            Dim surv_emp As Double = 0
            Dim dis_emp As Double = 0
            ' If both earnings are zero, surv_emp and dis_emp stay 0. The same earnings test later
            ' gates the middle-aged addition.
            If Not taxable And (earn1 <> 0 Or earn2 <> 0) Then
                ' Example with earn1 = 30, surv_emp1_val = 5, mon1 = 300 and earn2 = 0:
                ' 30×5/1000×300 = 45, then ×3/4 = 33.75, then ×10000 = 337,500 yen.
                Dim emp_val1 As Double = (earn1 * cf_val(m, "surv_emp1_val") / 1000 * mon1 + earn2 * cf_val(m, "surv_emp2_val") / 1000 * mon2) * 3 / 4 * 10000
                ' The second formula uses its own pair of rates and then multiplies by the two
                ' extra master factors before the 3/4. Math.Max keeps whichever of the two results
                ' is larger.
                Dim emp_val2 As Double = (earn1 * cf_val(m, "surv_emp3_val") / 1000 * mon1 + earn2 * cf_val(m, "surv_emp4_val") / 1000 * mon2) * cf_val(m, "surv_emp5_val") * cf_val(m, "surv_emp6_val") * 3 / 4 * 10000
                surv_emp = Math.Max(emp_val1, emp_val2)
                ' The disability formulas mirror the survivor ones but without the 3/4 factor, so
                ' with equal rates dis_emp is 4/3 of surv_emp.
                Dim dis_val1 As Double = (earn1 * cf_val(m, "dis_emp1_val") / 1000 * mon1 + earn2 * cf_val(m, "dis_emp2_val") / 1000 * mon2) * 10000
                Dim dis_val2 As Double = (earn1 * cf_val(m, "dis_emp3_val") / 1000 * mon1 + earn2 * cf_val(m, "dis_emp4_val") / 1000 * mon2) * cf_val(m, "dis_emp5_val") * cf_val(m, "dis_emp6_val") * 10000
                dis_emp = Math.Max(dis_val1, dis_val2)
            End If

            ' young is fixed once, from the base year. It holds only if the survivor is under 30
            ' in cf_base and no child is counted in that year.
            Dim young As Boolean = cf_base < spo_30 And cf_children(child_birth_year, child_18_year, cf_base) = 0
            ' One pass covers both people. Survivor amounts stop at spo_100 and disability amounts
            ' stop at self_100, so the loop runs to the later of the two years.
            Dim last As Integer = Math.Max(spo_100, self_100)
            For y As Integer = cf_base To last
                Dim kids As Integer = cf_children(child_birth_year, child_18_year, y)
                ' Example: with 3 children, kids_1 = 2 and kids_2 = 1; with 1 child, kids_1 = 1
                ' and kids_2 = 0.
                Dim kids_1 As Integer = Math.Min(kids, 2)
                Dim kids_2 As Integer = Math.Max(kids - 2, 0)
                Dim surv_base As Double = 0
                Dim surv_child As Double = 0
                Dim surv_emp_y As Double = 0
                Dim surv_add As Double = 0
                Dim dis_base As Double = 0
                Dim dis_child As Double = 0
                Dim dis_emp_y As Double = 0
                Dim dis_add As Double = 0
                If Not taxable And spo_100 <> 0 And y <= spo_100 Then
                    ' The child and middle-aged branches exclude each other. Any year with a child
                    ' never gets surv_add, and the middle-aged addition starts the year after
                    ' spo_40 and runs through spo_64.
                    If kids > 0 Then
                        surv_base = cf_val(m, "surv_base_val")
                        surv_child = cf_val(m, "surv_chi1_val") * kids_1 + cf_val(m, "surv_chi2_val") * kids_2
                    ElseIf y > spo_40 And y <= spo_64 And (earn1 <> 0 Or earn2 <> 0) Then
                        surv_add = cf_val(m, "surv_elderly")
                    End If
                    ' When young is set, only the five years cf_base to cf_base+4 get the earnings
                    ' part. Example: with base year 2025, it is paid in 2025 through 2029 and is 0
                    ' from 2030.
                    If Not young Or y < cf_base + 5 Then
                        surv_emp_y = surv_emp
                    End If
                End If
                If Not taxable And y <= self_100 Then
                    dis_base = cf_val(m, "dis_base_val")
                    dis_child = cf_val(m, "dis_chi1_val") * kids_1 + cf_val(m, "dis_chi2_val") * kids_2
                    dis_emp_y = dis_emp
                    ' The spouse addition stops the year before spo_65. If spo_65 is 0, there is
                    ' none.
                    If spo_65 <> 0 And y < spo_65 Then
                        dis_add = cf_val(m, "dis_add_val")
                    End If
                End If
                ' A year whose eight parts sum to zero gets no row, so the table holds only years
                ' with a payment.
                If surv_base + surv_child + surv_emp_y + surv_add + dis_base + dis_child + dis_emp_y + dis_add <> 0 Then
                    cf_db.insert_surp(dt, n, y, surv_base, surv_child, surv_emp_y, surv_add, dis_base, dis_child, dis_emp_y, dis_add)
                End If
            Next
        Next
        ' All records' rows are saved in one call after both loops.
        cf_save(Surpen_faiyear_tblTableAdapter, dt)
    End Sub

    '年 y に18歳以下（0歳から18歳になる年まで）の子の数
    Private Function cf_children(ByVal child_birth_year() As Integer, ByVal child_18_year() As Integer, ByVal y As Integer) As Integer
        ' A child counts in every year from its birth year through its age-18 year, both ends
        ' included. Example: born 2020 with 18-year 2038 counts in 2020 through 2038, which is 19
        ' years.
        Dim kids As Integer = 0
        ' The bound comes from the array length, so the count is not tied to eight slots.
        For c As Integer = 0 To child_birth_year.Length - 1
            If child_birth_year(c) <> 0 And child_birth_year(c) <= y And y <= child_18_year(c) Then
                kids = kids + 1
            End If
        Next
        Return kids
    End Function

    ''' <summary>
    ''' 企業手当て：bus_bene_no 1 は本人、2 は配偶者。
    ''' 死亡退職金（bus_bene_dyear_tbl）：基準年からその人が60歳になる年の前まで、その年に亡くなった場合の額
    ''' （20歳代は death_retire_20、30歳代は _30、40歳代は _40、50歳代は _50、age_period はその年代）。
    ''' 就労不能の手当て（bus_bene_cyear_tbl）：基準年から bedrid_bene_year 年の間、毎年 bedrid_yea_val
    ''' （values_all はその年までの累計）。
    ''' </summary>
    Private Sub cf_bene_bus()
        ' Both year tables are cleared first, and both are saved together at the end.
        cf_del("bus_bene_dyear_tbl")
        cf_del("bus_bene_cyear_tbl")
        Dim dt_d As New moneyDataSet.bus_bene_dyear_tblDataTable
        Dim dt_c As New moneyDataSet.bus_bene_cyear_tblDataTable
        For Each r As DataRow In cf_rows("bus_bene_tbl").Rows
            Dim n As Integer = cf_val(r, "bus_bene_no")
            Dim fs As String = cf_str(r, "bus_bene_fs_no")
            ' A birth year of 0 skips only the death-retirement rows. The bedridden rows below are
            ' still produced for the record.
            Dim birth As Integer = cf_year(fs, 0)
            If birth <> 0 Then
                ' The last year is the age-59 year, birth+59. If cf_base is already past it, the
                ' loop does not run.
                For y As Integer = cf_base To birth + 59
                    ' Integer division truncates the age to its decade. Example: age 37 gives 30,
                    ' and age 19 gives 10, which fails the test below and gets no row.
                    Dim age_period As Integer = ((y - birth) \ 10) * 10
                    If age_period >= 20 Then
                        If age_period > 50 Then age_period = 50
                        ' The column name is built from the decade, for example death_retire_30
                        ' for ages 30 to 39.
                        cf_db.insert_busd(dt_d, n, fs, y, cf_val(r, "death_retire_" & age_period), age_period)
                    End If
                Next
            End If
            Dim val_all As Double = 0
            ' Example: bedrid_bene_year = 3 and bedrid_yea_val = 100 give rows in cf_base,
            ' cf_base+1 and cf_base+2, with running totals 100, 200 and 300. A value of 0 gives no
            ' rows.
            For i As Integer = 0 To CInt(cf_val(r, "bedrid_bene_year")) - 1
                val_all = val_all + cf_val(r, "bedrid_yea_val")
                cf_db.insert_busc(dt_c, n, fs, cf_base + i, cf_val(r, "bedrid_yea_val"), val_all)
            Next
        Next
        cf_save(Bus_bene_dyear_tblTableAdapter, dt_d)
        cf_save(Bus_bene_cyear_tblTableAdapter, dt_c)
    End Sub

    ''' <summary>
    ''' もしもの時の利子・配当・不動産所得（eme_re_interdyear_tbl）：パターンごと（emergency_no 1～4）に、その
    ''' パターンの選択が「停止」「しない」でない行について、生きているプランと同じ年額。
    ''' </summary>
    Private Sub cf_eme_reint()
        cf_del("eme_re_interdyear_tbl")
        Dim dt As New moneyDataSet.eme_re_interdyear_tblDataTable
        For Each r As DataRow In cf_rows("eme_re_interd_tbl").Rows
            ' Rows with no disp_income are skipped for all four patterns.
            If Not IsDBNull(r("disp_income")) Then
                For k As Integer = 1 To 4
                    ' cf_eme_sel decides, per pattern number k, whether the row counts. A row
                    ' selected for several patterns gets a full copy of its yearly amounts for
                    ' each k.
                    If cf_eme_sel(r, k) Then
                        ' The growth rate comes from cf_in, not from the row. cf_span turns the fs
                        ' number, the start and end ages, the amount and that rate into
                        ' year→amount pairs.
                        For Each kv As KeyValuePair(Of Integer, Double) In cf_span(cf_str(r, "re_interd_fs_no"), cf_val(r, "start_age"), cf_val(r, "end_age"), cf_val(r, "disp_income"), cf_val(cf_in, "re_interd_up_per"))
                            cf_db.insert_erei(dt, cf_val(r, "re_interd_no"), cf_str(r, "re_interd_mno"), cf_str(r, "re_interd_fs_no"), kv.Key, kv.Value, k)
                        Next
                    End If
                Next
            End If
        Next
        cf_save(Eme_re_interdyear_tblTableAdapter, dt)
    End Sub

    ''' <summary>
    ''' もしもの時の一時的な所得（eme_tmp_incomeyear_tbl）：パターンごとに、tmp_inc_up_per で上げた年額。
    ''' </summary>
    Private Sub cf_eme_tmp_income()
        cf_del("eme_tmp_incomeyear_tbl")
        Dim dt As New moneyDataSet.eme_tmp_incomeyear_tblDataTable
        For Each r As DataRow In cf_rows("eme_tmp_income_tbl").Rows
            If Not IsDBNull(r("disp_income")) Then
                For k As Integer = 1 To 4
                    If cf_eme_sel(r, k) Then
                        ' Same flow as the interest routine, but with tmp_inc_up_per from cf_in as
                        ' the rate. Column names are used exactly as the table spells them.
                        For Each kv As KeyValuePair(Of Integer, Double) In cf_span(cf_str(r, "tmp_income_fs_no"), cf_val(r, "start_age"), cf_val(r, "end_age"), cf_val(r, "disp_income"), cf_val(cf_in, "tmp_inc_up_per"))
                            cf_db.insert_etmp(dt, cf_val(r, "tmp_imcome_no"), cf_str(r, "tmp_imcome_mno"), cf_str(r, "tmp_income_fs_no"), kv.Key, kv.Value, k)
                        Next
                    End If
                Next
            End If
        Next
        cf_save(Eme_tmp_incomeyear_tblTableAdapter, dt)
    End Sub

    ''' <summary>
    ''' もしもの時のその他所得（eme_ano_incomeyear_tbl）：パターンごとに、ano_inc_up_per で上げた年額。
    ''' </summary>
    Private Sub cf_eme_ano_income()
        cf_del("eme_ano_incomeyear_tbl")
        Dim dt As New moneyDataSet.eme_ano_incomeyear_tblDataTable
        For Each r As DataRow In cf_rows("eme_ano_income_tbl").Rows
            If Not IsDBNull(r("disp_income")) Then
                For k As Integer = 1 To 4
                    If cf_eme_sel(r, k) Then
                        ' Same flow again, with ano_inc_up_per from cf_in as the rate.
                        For Each kv As KeyValuePair(Of Integer, Double) In cf_span(cf_str(r, "ano_income_fs_no"), cf_val(r, "start_age"), cf_val(r, "end_age"), cf_val(r, "disp_income"), cf_val(cf_in, "ano_inc_up_per"))
                            cf_db.insert_eano(dt, cf_val(r, "ano_imcome_no"), cf_str(r, "ano_imcome_mno"), cf_str(r, "ano_income_fs_no"), kv.Key, kv.Value, k)
                        Next
                    End If
                Next
            End If
        Next
        cf_save(Eme_ano_incomeyear_tblTableAdapter, dt)
    End Sub

    ''' <summary>
    ''' もしもの時の社会保険（eme_soc_insyear_tbl）：パターンごとに、soc_ins_val を growth_rate で上げた年額。
    ''' </summary>
    Private Sub cf_eme_soc_ins()
        cf_del("eme_soc_insyear_tbl")
        Dim dt As New moneyDataSet.eme_soc_insyear_tblDataTable
        For Each r As DataRow In cf_rows("eme_soc_ins_tbl").Rows
            If Not IsDBNull(r("soc_ins_val")) Then
                For k As Integer = 1 To 4
                    If cf_eme_sel(r, k) Then
                        ' Unlike the income routines, the growth rate is read from each row's own
                        ' growth_rate column.
                        For Each kv As KeyValuePair(Of Integer, Double) In cf_span(cf_str(r, "soc_ins_fs_no"), cf_val(r, "start_age"), cf_val(r, "end_age"), cf_val(r, "soc_ins_val"), cf_val(r, "growth_rate"))
                            cf_db.insert_eso(dt, cf_val(r, "soc_ins_no"), kv.Key, kv.Value, k)
                        Next
                    End If
                Next
            End If
        Next
        cf_save(Eme_soc_insyear_tblTableAdapter, dt)
    End Sub

    ''' <summary>
    ''' もしもの時の税金（eme_taxyear_tbl）：パターンごとに、tax_val を growth_rate で上げた年額。
    ''' </summary>
    Private Sub cf_eme_tax()
        cf_del("eme_taxyear_tbl")
        Dim dt As New moneyDataSet.eme_taxyear_tblDataTable
        For Each r As DataRow In cf_rows("eme_tax_tbl").Rows
            If Not IsDBNull(r("tax_val")) Then
                For k As Integer = 1 To 4
                    If cf_eme_sel(r, k) Then
                        ' As with social insurance, each row supplies its own growth_rate.
                        For Each kv As KeyValuePair(Of Integer, Double) In cf_span(cf_str(r, "tax_fs_no"), cf_val(r, "start_age"), cf_val(r, "end_age"), cf_val(r, "tax_val"), cf_val(r, "growth_rate"))
                            cf_db.insert_etax(dt, cf_val(r, "tax_no"), kv.Key, kv.Value, k)
                        Next
                    End If
                Next
            End If
        Next
        cf_save(Eme_taxyear_tblTableAdapter, dt)
    End Sub

    ''' <summary>
    ''' もしもの時の住宅ローン以外のローン（eme_loanyear_tbl）：パターンごとに、生きているプランと同じ年間返済額。
    ''' </summary>
    Private Sub cf_eme_loan()
        cf_del("eme_loanyear_tbl")
        Dim dt As New moneyDataSet.eme_loanyear_tblDataTable
        For Each r As DataRow In cf_rows("eme_loan_tbl").Rows
            ' There is no null check here. cf_repay(r) gives the same repayment schedule to every
            ' pattern the row is selected for.
            For k As Integer = 1 To 4
                If cf_eme_sel(r, k) Then
                    For Each kv As KeyValuePair(Of Integer, Double) In cf_repay(r)
                        cf_db.insert_elo(dt, cf_val(r, "eme_loan_no"), cf_str(r, "loan_mno"), kv.Key, kv.Value, k)
                    Next
                End If
            Next
        Next
        cf_save(Eme_loanyear_tblTableAdapter, dt)
    End Sub

    ''' <summary>
    ''' もしもの時の損害保険（eme_damage_insyear_tbl）：パターンごとに、払込期間の毎年の年間保険料。
    ''' </summary>
    Private Sub cf_eme_damage_ins()
        cf_del("eme_damage_insyear_tbl")
        Dim dt As New moneyDataSet.eme_damage_insyear_tblDataTable
        For Each r As DataRow In cf_rows("eme_damage_ins_tbl").Rows
            For k As Integer = 1 To 4
                If cf_eme_sel(r, k) Then
                    ' The premium schedule from cf_premium(r) is the same for every selected
                    ' pattern; only k differs between the copies.
                    For Each kv As KeyValuePair(Of Integer, Double) In cf_premium(r)
                        cf_db.insert_eda(dt, cf_val(r, "eme_damage_ins_no"), cf_str(r, "insure_fs_no"), kv.Key, kv.Value, k)
                    Next
                End If
            Next
        Next
        cf_save(Eme_damage_insyear_tblTableAdapter, dt)
    End Sub

    ''' <summary>
    ''' もしもの時の生命保険（eme_life_insyear_tbl）：パターンごとに、払込期間の毎年の年間保険料。insure_fsno は
    ''' 数値の列なので、被保険者の家族情報（fam_stru_tbl）の id を入れる。
    ''' </summary>
    Private Sub cf_eme_life_ins()
        cf_del("eme_life_insyear_tbl")
        Dim dt As New moneyDataSet.eme_life_insyear_tblDataTable
        For Each r As DataRow In cf_rows("eme_life_ins_tbl").Rows
            ' fs_id stays 0 when no family row matches insure_fs_no, so such rows are still
            ' written with "0".
            Dim fs_id As Integer = 0
            ' The lookup runs once per record, before the pattern loop, and uses the current
            ' family and family-pattern numbers held by cf_db.
            Dim fs As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(cf_db.family_no, cf_db.fam_pat_no, cf_str(r, "insure_fs_no"))
            If fs.Rows.Count > 0 Then fs_id = fs(0).id
            For k As Integer = 1 To 4
                If cf_eme_sel(r, k) Then
                    For Each kv As KeyValuePair(Of Integer, Double) In cf_premium(r)
                        cf_db.insert_eli(dt, cf_val(r, "eme_life_ins_no"), CStr(fs_id), kv.Key, kv.Value, k)
                    Next
                End If
            Next
        Next
        cf_save(Eme_life_insyear_tblTableAdapter, dt)
    End Sub

#End Region

End Class
