Imports System.Data.SqlClient
Imports System.Net.Mail
Imports Microsoft.Office.Interop
Imports System.Object


Partial Public Class SyvolioExcel
    ''' <summary>
    ''' Fills one sheet with the year-by-year plan for the pattern where the spouse cannot work.
    ''' Column 6 is the base year, and each later year moves one column right. Column 5 holds each
    ''' row's growth rate.
    ''' </summary>
    Public Sub CFsubD2(ByVal Mee As Form1, ByVal xlSheet As Excel.Worksheet)

        ' fam_pat is read for the base date below and is also handed to obj.ds together with
        ' fam_str1. Most queries in this method pass the same pair of converted text box values,
        ' so one family number and one pattern number select nearly all data on the sheet.
        Dim fam_pat As moneyDataSet.fam_pat_tblDataTable
        ' Both text boxes must hold whole numbers, or CInt throws.
        fam_pat = Mee.Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))


        Dim base_date_d() As String
        Dim rryosei As moneyDataSet.soc_ins_tblDataTable
        ' The first "/" part of base_date is taken as the base year. fam_pat must return at least
        ' one row.
        base_date_d = Split(fam_pat(0).base_date, "/")

        rryosei = Mee.Soc_ins_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))


        If rryosei.Rows.Count > 0 Then
            For i = 0 To rryosei.Rows.Count - 1
            Next
        End If

        Dim b_date_now As Double
        Dim term_end_d As Double
        Dim term_end_r As Double

        ' b_date_now is the year that maps to sheet column 6 and array slot 0. Every index of the
        ' form year - b_date_now counts from it. A year before the base year would therefore give
        ' a negative index, and a year 100 or more after it would fall outside the 100-slot
        ' arrays.
        b_date_now = CDbl(base_date_d(0))
        ' The result of family_age_status_r for 本人 at 100 is used as the last year of the plan. It
        ' closes every year loop that runs to term_end_d and is the upper year passed to the
        ' sum_val and GetDataBy queries.
        term_end_d = CDbl(Mee.family_age_status_r("本人", 100))
        term_end_r = CDbl(term_end_d - b_date_now)

        ' Only 60 year headers are written (offsets 0–59). Data rows may reach further, up to the
        ' last year the loops cover.
        For i As Integer = 0 To 59 Step 1
            ' For example, a base year of 2020 writes 2020 in column 6 and 2079 in column 65.
            xlSheet.Cells(5, i + 6) = b_date_now + i
        Next i


        '配偶者の氏名取得
        '<OK>
        Dim name1 As String = ""
        ' name1 and name2 are later passed to sum_val2, so the pension rows of 本人 and of 配偶者 are
        ' fetched and summed separately.
        Dim name2 As String = ""
        ' age13 becomes s_year and e_year below and is also the starting age in the final
        ' shortfall loop. It therefore fixes how many year slots most of the array loops cover.
        Dim age13 As Integer = 1
        Dim age14 As Integer

        Dim fam_str1 As moneyDataSet.fam_stru_tblDataTable
        ' Member rows are used in the order the adapter returns them. That order decides which
        ' member lands in sheet rows 7 to 12 and which row wins when a relation repeats.
        fam_str1 = Mee.Fam_stru_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim rcount As Integer

        ' With no member rows, no names or ages are written, name1 and name2 keep their initial
        ' values, and age13 keeps its default.
        If (fam_str1.Rows.Count > 0) Then

            ' At most six family members are listed, in rows 7–12.
            If (fam_str1.Rows.Count > 6) Then
                rcount = 6
            Else
                rcount = fam_str1.Rows.Count
            End If

            For i = 0 To rcount - 1
                ' A null name skips both the name cell and the relation check, so a nameless row
                ' can never set name1 or name2. The age block below can still set age13 or age14
                ' from that row.
                If (fam_str1(i).Isfam_nameNull = False) Then
                    xlSheet.Cells(i + 7, 1) = fam_str1(i).fam_name

                    '配偶者
                    If (fam_str1(i).Isrelation_mnoNull = False) Then
                        ' When several rows carry the same relation, each match overwrites the
                        ' name, so the last such row read is the one used.
                        If (fam_str1(i).relation_mno = "本人") Then
                            name1 = fam_str1(i).fam_name
                        ElseIf (fam_str1(i).relation_mno = "配偶者") Then
                            name2 = fam_str1(i).fam_name
                        End If
                    End If
                End If
                If (fam_str1(i).IsageNull = False) Then
                    ' Column 6 is also the base-year column of the header row, so each member's
                    ' age sits under the first year.
                    xlSheet.Cells(i + 7, 6) = fam_str1(i).age
                    ' A nameless member with age 0 gets a blank age cell rather than a 0.
                    If (fam_str1(i).Isfam_nameNull = True And fam_str1(i).age = 0) Then
                        xlSheet.Cells(i + 7, 6) = ""
                    End If
                    If (fam_str1(i).Isrelation_mnoNull = False) Then
                        If (fam_str1(i).relation_mno = "本人") Then
                            ' The age of 本人 stays 1, and that of 配偶者 0, when no member
                            ' has that relation.
                            age13 = fam_str1(i).age
                        ElseIf (fam_str1(i).relation_mno = "配偶者") Then
                            age14 = fam_str1(i).age
                        End If
                    End If
                End If
            Next
        End If

        obj.ds(fam_str1, fam_pat, 0, "fam_name 様", "pat_name パターン（配偶者が就労不能パターン）", xlSheet, 1, 2)

        '所得（キャッシュフロー）

        '<OK>
        Dim n As Integer
        Dim s_year As Integer, e_year As Integer
        Dim k1 As Integer, k2 As Integer
        ' s_year and e_year are both the age of 本人. Loops of the form "s_year - s_year To n -
        ' s_year" therefore run one slot per year until 本人 reaches 100. For example, age 40 gives
        ' slots 0..60. The arrays have 100 slots, so this holds only while that age is at least 1.
        s_year = age13
        e_year = age13

        ' n bounds only the loops written as "To n - s_year" or "To n - e_year". Loops that run to
        ' term_end_d or use the literal 100 do not change when n changes.
        n = 100

        '⑤本人給与・事業収入(1)
        '<OK>
        Dim all_inc_earn101() As Double = Array.CreateInstance(GetType(Double), 100)
        ' The all_inc_earn arrays split the income work by slot. 101 is the running scenario
        ' income and 102 holds the from_to_tbl amounts for 利子・配当・不動産. 103 holds the interest rows
        ' from eme_re_interdyear_tbl, and 104 marks the slots that got a from_to amount. 105 is
        ' the adjusted amount per slot, and 106 is the sum of 105 that feeds row 21 and the
        ' life-plan income.
        Dim all_inc_earn102() As Double = Array.CreateInstance(GetType(Double), 100)
        Dim all_inc_earn103() As Double = Array.CreateInstance(GetType(Double), 100)
        Dim all_inc_earn104() As Double = Array.CreateInstance(GetType(Double), 100)
        Dim all_inc_earn105() As Double = Array.CreateInstance(GetType(Double), 100)
        Dim all_inc_earn106() As Double = Array.CreateInstance(GetType(Double), 100)
        Dim all_inc_earn_up1 As moneyDataSet.all_income_tblDataTable
        Dim all_inc_earn1 As moneyDataSet.all_incomeyear_tblDataTable
        ' Only row 0 of the result supplies the rate. With no rows, the rate cell in column 5
        ' stays blank.
        all_inc_earn_up1 = Mee.All_income_tblTableAdapter.GetDataBy11(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "本人給与・事業収入(1)")
        If (all_inc_earn_up1.Rows.Count > 0) Then
            ' Rates are stored as percentages and written as fractions. For example, 2 is written
            ' as 0.02.
            xlSheet.Cells(15, 5) = all_inc_earn_up1(0).growth_rate / 100
        End If

        ' Each row of this yearly sum carries a year and a values total. Its year must lie between
        ' b_date_now and b_date_now + 99, or the slot index k2 below falls outside the arrays.
        all_inc_earn1 = Mee.All_incomeyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(b_date_now), CInt(term_end_d))

        For i = 0 To all_inc_earn1.Rows.Count - 1
            ' k1 is the sheet column and k2 the array slot for the same year. For example, with
            ' base year 2020, the year 2023 gives column 9 and slot 3.
            k1 = all_inc_earn1(i).year - b_date_now + 6
            k2 = all_inc_earn1(i).year - b_date_now
            ' The cell takes the value of the last row for that year, while all_inc_earn101 adds
            ' every row. The two agree as long as each year appears once.
            xlSheet.Cells(15, k1) = all_inc_earn1(i).values

            ' all_inc_earn101 goes on to collect the pensions, 企業年金, 私的年金, interest and both kinds
            ' of temporary income. It is then read by the suffix sum kekka1 and by the single-year
            ' cash_flow at the end of the method.
            all_inc_earn101(k2) += all_inc_earn1(i).values
        Next

        '⑥配偶者給与・事業収入(1)
        '<OK>
        Dim all_inc_earn_up2 As moneyDataSet.all_income_tblDataTable
        Dim all_inc_earn2 As moneyDataSet.all_incomeyear_tblDataTable

        ' Unlike row 15, the spouse row takes its growth rate here, but the values that sum_val1
        ' returns below are never written to it.
        all_inc_earn_up2 = Mee.All_income_tblTableAdapter.GetDataBy11(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "配偶者給与・事業収入(1)")
        If (all_inc_earn_up2.Rows.Count > 0) Then
            xlSheet.Cells(16, 5) = all_inc_earn_up2(0).growth_rate / 100
        End If

        ' The year range passed here matches the one used for 本人's salary, so both sets of years
        ' fall on the same slots.
        all_inc_earn2 = Mee.All_incomeyear_tblTableAdapter.sum_val1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(b_date_now), CInt(term_end_d))

        ' Spouse salary rows serve only to find which years to zero. Their values never reach the
        ' totals.
        For i = 0 To all_inc_earn2.Rows.Count - 1
            k1 = all_inc_earn2(i).year - b_date_now + 6
            ' Row 16 therefore shows 0 in each year that has spouse salary data and stays blank in
            ' the other years.
            xlSheet.Cells(16, k1) = 0
        Next

        '⑦夫の年金（見込額・国民年金）
        '<OK>
        Dim old_oth_incb1_budget As moneyDataSet.increase_budget_in_tblDataTable
        ' Row 0 of increase_budget_in_tbl supplies the rates shown in column 5 for rows 17, 19,
        ' 20, 21, 22 and 23, as well as re_interd_up_per for the adjustment loop.
        old_oth_incb1_budget = Mee.Increase_budget_in_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        ' Each array holds one pension kind per year slot. 101 and 103 are 本人's 基礎年金 and 厚生年金, and
        ' 102 and 104 are those of 配偶者. 105, 106 and 107 are the three disability parts. They are
        ' filled first and only combined in the pension loop below.
        Dim Oth_incb101() As Double = Array.CreateInstance(GetType(Double), 100)
        Dim Oth_incb102() As Double = Array.CreateInstance(GetType(Double), 100)
        Dim Oth_incb105() As Double = Array.CreateInstance(GetType(Double), 100)
        Dim Oth_incb103() As Double = Array.CreateInstance(GetType(Double), 100)
        Dim Oth_incb104() As Double = Array.CreateInstance(GetType(Double), 100)
        Dim Oth_incb106() As Double = Array.CreateInstance(GetType(Double), 100)
        Dim Oth_incb107() As Double = Array.CreateInstance(GetType(Double), 100)

        '■国民年金
        Dim old_oth_inc11 As moneyDataSet.oth_incomeyear_tblDataTable
        ' The last argument picks whose pension rows are summed. The same call with name2 fills
        ' the spouse arrays further down.
        old_oth_inc11 = Mee.Oth_incomeyear_tblTableAdapter.sum_val2(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "基礎年金", CInt(b_date_now), CInt(term_end_d), name1)
        ' The rate cell of row 17 takes oth_inc_up_per1. The row's yearly values are written later
        ' from all four pension arrays together.
        If (old_oth_incb1_budget.Rows.Count > 0) Then
            xlSheet.Cells(17, 5) = old_oth_incb1_budget(0).oth_inc_up_per1 / 100
        End If
        For i = 0 To old_oth_inc11.Rows.Count - 1

            ' Only the slot is needed here, because row 17 is written later from the combined
            ' pensions rather than row by row.
            k2 = old_oth_inc11(i).year - b_date_now
            ' This is a plain assignment, so when two rows share a year only the last one read is
            ' kept. The same holds for the other pension and disability arrays filled below.
            Oth_incb101(k2) = old_oth_inc11(i).values
        Next

        '■厚生年金
        Dim old_oth_inc12 As moneyDataSet.oth_incomeyear_tblDataTable
        ' 厚生年金 gets no rate cell of its own. Its values share row 17 with 基礎年金.
        old_oth_inc12 = Mee.Oth_incomeyear_tblTableAdapter.sum_val2(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "厚生年金", CInt(b_date_now), CInt(term_end_d), name1)


        For i = 0 To old_oth_inc12.Rows.Count - 1

            k2 = old_oth_inc12(i).year - b_date_now
            Oth_incb103(k2) = old_oth_inc12(i).values
        Next


        '⑧妻の年金（見込額・国民年金）
        '<OK>
        '■国民年金
        Dim old_oth_inc21 As moneyDataSet.oth_incomeyear_tblDataTable
        ' With name2, the same two queries fill arrays 102 and 104. Those two arrays decide
        ' whether row 18 shows the disability amount.
        old_oth_inc21 = Mee.Oth_incomeyear_tblTableAdapter.sum_val2(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "基礎年金", CInt(b_date_now), CInt(term_end_d), name2)


        For i = 0 To old_oth_inc21.Rows.Count - 1

            k2 = old_oth_inc21(i).year - b_date_now
            Oth_incb102(k2) = old_oth_inc21(i).values
        Next

        '■厚生年金
        Dim old_oth_inc22 As moneyDataSet.oth_incomeyear_tblDataTable
        old_oth_inc22 = Mee.Oth_incomeyear_tblTableAdapter.sum_val2(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "厚生年金", CInt(b_date_now), CInt(term_end_d), name2)

        For i = 0 To old_oth_inc22.Rows.Count - 1

            k2 = old_oth_inc22(i).year - b_date_now
            Oth_incb104(k2) = old_oth_inc22(i).values
        Next

        '⑨平均所得額を考慮した障害金額（見込額・国民年金）
        Dim old_oth_inc_disa As moneyDataSet.surpen_faiyear_tblDataTable
        ' The disability rows carry separate base, child, employee and additional amounts. The
        ' base and child amounts share one array, and the other two get one array each.
        old_oth_inc_disa = Mee.Surpen_faiyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(b_date_now), CInt(term_end_d), 2)

        For i = 0 To old_oth_inc_disa.Rows.Count - 1

            k2 = old_oth_inc_disa(i).year - b_date_now
            ' Disability amounts are scaled down by 10,000. For example, 780,000 becomes 78.
            Oth_incb105(k2) = (old_oth_inc_disa(i).dis_base_pension + old_oth_inc_disa(i).dis_base_child) / 10000
            ' Like the base and child amounts, the employee part is divided by 10,000, so the
            ' three arrays can be added directly in moneyy.
            Oth_incb106(k2) = old_oth_inc_disa(i).dis_emp_pension / 10000

            ' The additional part reaches row 18 only through moneyy, in the same way as the other
            ' two parts.
            Oth_incb107(k2) = old_oth_inc_disa(i).dis_add_pension / 10000

        Next

        '公的年金の計算
        Dim haigu_nenkin() As Double = Array.CreateInstance(GetType(Double), 100)
        Dim rr As Integer
        Dim moneyy As Double
        Dim moneyy1 As Double
        Dim moneyy2 As Double
        Dim nenkin_money As Double

        ' Row 17 shows all four pensions of both spouses and adds them to total income. Row 18
        ' shows the disability amount only in years when the spouse's own pensions are zero.
        For rr = s_year - s_year To n - e_year
            k1 = rr + 6
            ' moneyy1 is the spouse's own pensions and moneyy2 all four pensions of both people.
            ' moneyy is the three disability parts for the same slot.
            moneyy1 = Oth_incb102(rr) + Oth_incb104(rr)
            moneyy2 = Oth_incb101(rr) + Oth_incb102(rr) + Oth_incb103(rr) + Oth_incb104(rr)
            moneyy = Oth_incb105(rr) + Oth_incb106(rr) + Oth_incb107(rr)

            ' For example, a spouse 基礎年金 of 60 in a year makes row 18 show 0 even if disability
            ' amounts exist. With no spouse pension that year, disability parts of 78, 40 and 20
            ' show 138.
            If moneyy1 > 0 Then
                nenkin_money = 0
            Else
                nenkin_money = moneyy
            End If


            ' Row 17 is written for every slot the loop covers, so years without any pension show
            ' 0 rather than a blank.
            xlSheet.Cells(17, k1) = moneyy2

            ' Only moneyy2 enters the scenario income here. The row 18 amount is shown but not
            ' added to all_inc_earn101.
            all_inc_earn101(rr) += moneyy2

            ' haigu_nenkin keeps the spouse's own pensions per slot, so their remaining total can
            ' later be swapped for the disability total in kekka1.
            haigu_nenkin(rr) += moneyy1

            ' Row 18 is also written for each slot of the loop. It shows 0 where the spouse has a
            ' pension of their own or where no disability amount exists.
            xlSheet.Cells(18, k1) = nenkin_money

        Next rr

        '配偶者年金の累計
        Dim haigu_nenkin_sum() As Double = Array.CreateInstance(GetType(Double), 100)
        ' This is a suffix sum: haigu_nenkin_sum(k) is the spouse pension total from index k to
        ' the last year. For example, 10 at indexes 2 and 3 gives 20 at indexes 0, 1 and 2, and 10
        ' at index 3.
        For yr As Double = b_date_now To term_end_d
            ' yr runs forward, so k1 runs from term_end_d - b_date_now down to 0. The first step
            ' reads the slot just past the last year, which is still 0. Each later step reads the
            ' slot filled one step before.
            k1 = term_end_d - yr
            haigu_nenkin_sum(k1) = haigu_nenkin_sum(k1 + 1) + haigu_nenkin(k1)
        Next

        '障害年金の算出
        Dim disa_money() As Double = Array.CreateInstance(GetType(Double), 100)
        ' Dim (100, 100) gives indexes 0 to 100 in both dimensions. In each table the first index
        ' is the year being evaluated and the second a later year, both as offsets from base_year.
        Dim child_count(100, 100) As Double
        Dim disa_total(100, 100) As Double
        Dim disa_base(100, 100) As Double
        Dim disa_emp(100, 100) As Double
        ' These four per-slot arrays are reused for every evaluation year without being cleared.
        ' Each slot from the evaluation year onward is rewritten before it is read, so leftovers
        ' from an earlier evaluation year never reach the sums.
        Dim base_val() As Double = Array.CreateInstance(GetType(Double), 100)
        Dim child_val() As Double = Array.CreateInstance(GetType(Double), 100)
        Dim emp_val() As Double = Array.CreateInstance(GetType(Double), 100)
        Dim add_val() As Double = Array.CreateInstance(GetType(Double), 100)

        Dim disurv As moneyDataSet.disurv_mstDataTable
        Dim surpen_year As moneyDataSet.surpen_faiyear_tblDataTable
        Dim surpen_fai As moneyDataSet.surpen_fai_tblDataTable
        Dim surpen_fai1 As moneyDataSet.surpen_fai_tbl1DataTable
        ' Only row 0 of disurv_mst is read, for every rate in the disability sums, so the master
        ' table must hold at least one row.
        disurv = Mee.Disurv_mstTableAdapter.GetData()
        surpen_year = Mee.Surpen_faiyear_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        surpen_fai = Mee.Surpen_fai_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' surpen_fai1 supplies the two average earnings figures and the two insured periods used
        ' in the employee part of the disability amount.
        surpen_fai1 = Mee.Surpen_fai_tbl1TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        Dim base_year As Double, haigu_end As Double, haigu_limit As Double, honnin_end As Double
        Dim child1_s As Double, child1_e As Double, child2_s As Double, child2_e As Double
        Dim child3_s As Double, child3_e As Double, child4_s As Double, child4_e As Double
        Dim child5_s As Double, child5_e As Double, child6_s As Double, child6_e As Double
        Dim child7_s As Double, child7_e As Double, child8_s As Double, child8_e As Double
        Dim ave_earn1 As Double, ave_earn2 As Double, ins_age1 As Double, ins_age2 As Double

        ' base_year is taken from the same part of base_date as b_date_now, so slot indexes in the
        ' disability work line up with the sheet columns.
        base_year = CDbl(base_date_d(0))
        haigu_end = CDbl(Mee.family_age_status_r("配偶者", 100))
        ' Year in which the spouse reaches 64. Disability amounts are worked out only up to this
        ' year.
        haigu_limit = CDbl(Mee.family_age_status_r("配偶者", 64))
        ' honnin_end comes from the same call as term_end_d and bounds the child-count and
        ' disability loops.
        honnin_end = CDbl(Mee.family_age_status_r("本人", 100))
        ' The values for ages 0 and 18 are used as the first and last year of each child's window
        ' in the loops that fill child_count. A child whose end comes before its start makes the
        ' inner For loop run zero times, so that child adds nothing.
        child1_s = CDbl(Mee.family_age_status_r("子供１", 0))
        child1_e = CDbl(Mee.family_age_status_r("子供１", 18))
        child2_s = CDbl(Mee.family_age_status_r("子供２", 0))
        child2_e = CDbl(Mee.family_age_status_r("子供２", 18))
        child3_s = CDbl(Mee.family_age_status_r("子供３", 0))
        child3_e = CDbl(Mee.family_age_status_r("子供３", 18))
        child4_s = CDbl(Mee.family_age_status_r("子供４", 0))
        child4_e = CDbl(Mee.family_age_status_r("子供４", 18))
        child5_s = CDbl(Mee.family_age_status_r("子供５", 0))
        child5_e = CDbl(Mee.family_age_status_r("子供５", 18))
        child6_s = CDbl(Mee.family_age_status_r("子供６", 0))
        child6_e = CDbl(Mee.family_age_status_r("子供６", 18))
        child7_s = CDbl(Mee.family_age_status_r("子供７", 0))
        child7_e = CDbl(Mee.family_age_status_r("子供７", 18))
        child8_s = CDbl(Mee.family_age_status_r("子供８", 0))
        child8_e = CDbl(Mee.family_age_status_r("子供８", 18))

        ' Row 0 of surpen_fai_tbl1 must exist. Each null field counts as 0.
        If (surpen_fai1(0).Ismon_ave_earnNull = False) Then
            ' ave_earn1 pairs with ins_age1, and ave_earn2 with ins_age2. Each employee formula
            ' multiplies each earnings figure only by its own period.
            ave_earn1 = surpen_fai1(0).mon_ave_earn
        Else
            ave_earn1 = 0
        End If
        If (surpen_fai1(0).Ismon_ave_earn2Null = False) Then
            ave_earn2 = surpen_fai1(0).mon_ave_earn2
        Else
            ave_earn2 = 0
        End If
        If (surpen_fai1(0).Isins_pension_ageNull = False) Then
            ' A null field is read as 0. For the insured periods this zeroes that earnings
            ' figure's share of both employee formulas.
            ins_age1 = surpen_fai1(0).ins_pension_age
        Else
            ins_age1 = 0
        End If
        If (surpen_fai1(0).Isins_pension_age2Null = False) Then
            ins_age2 = surpen_fai1(0).ins_pension_age2
        Else
            ins_age2 = 0
        End If

        ' Children born before the base year start counting at slot 0.
        If base_year > child1_s Then child1_s = base_year
        If base_year > child2_s Then child2_s = base_year
        If base_year > child3_s Then child3_s = base_year
        If base_year > child4_s Then child4_s = base_year
        If base_year > child5_s Then child5_s = base_year
        If base_year > child6_s Then child6_s = base_year
        If base_year > child7_s Then child7_s = base_year
        If base_year > child8_s Then child8_s = base_year

        '子供の人数
        Dim y_idx As Double
        Dim flg1 As Integer, flg2 As Integer, flg3 As Integer, flg4 As Integer
        Dim flg5 As Integer, flg6 As Integer, flg7 As Integer, flg8 As Integer
        Dim c_idx1 As Double, c_idx2 As Double, c_idx3 As Double, c_idx4 As Double
        Dim c_idx5 As Double, c_idx6 As Double, c_idx7 As Double, c_idx8 As Double

        ' child_count(y, n) counts a child in year n only if that child is inside its 0–18 window
        ' in year y. It then counts for every later year n of that window. For example, with a
        ' window over indexes 3..21, y = 5 adds 1 to n = 5..21, and y = 1 adds nothing.
        For yr As Double = base_year To honnin_end
            ' y_idx is the evaluation year as an offset from base_year, and it is used directly as
            ' the first index of child_count.
            y_idx = yr - base_year
            flg1 = 0
            ' The same flag pattern repeats for each of the eight children. Once the child's year
            ' reaches y_idx, the flag stays set for the rest of that child's window. It is reset
            ' before the next child.
            For c_yr As Double = child1_s To child1_e
                c_idx1 = c_yr - base_year
                If y_idx = c_idx1 Then flg1 = 1
                If flg1 = 1 Then
                    child_count(y_idx, c_idx1) = child_count(y_idx, c_idx1) + 1
                End If
            Next
            flg2 = 0
            ' For example, if the first child's window covers indexes 0..10 and the second child's
            ' covers 2..20, then for y = 3 both add to n = 3..10. child_count(3, 4) becomes 2 and
            ' child_count(3, 15) becomes 1.
            For c_yr As Double = child2_s To child2_e
                c_idx2 = c_yr - base_year
                If y_idx = c_idx2 Then flg2 = 1
                If flg2 = 1 Then
                    child_count(y_idx, c_idx2) = child_count(y_idx, c_idx2) + 1
                End If
            Next
            flg3 = 0
            For c_yr As Double = child3_s To child3_e
                c_idx3 = c_yr - base_year
                If y_idx = c_idx3 Then flg3 = 1
                If flg3 = 1 Then
                    child_count(y_idx, c_idx3) = child_count(y_idx, c_idx3) + 1
                End If
            Next
            flg4 = 0
            For c_yr As Double = child4_s To child4_e
                c_idx4 = c_yr - base_year
                If y_idx = c_idx4 Then flg4 = 1
                If flg4 = 1 Then
                    child_count(y_idx, c_idx4) = child_count(y_idx, c_idx4) + 1
                End If
            Next
            flg5 = 0
            For c_yr As Double = child5_s To child5_e
                c_idx5 = c_yr - base_year
                If y_idx = c_idx5 Then flg5 = 1
                If flg5 = 1 Then
                    child_count(y_idx, c_idx5) = child_count(y_idx, c_idx5) + 1
                End If
            Next
            flg6 = 0
            For c_yr As Double = child6_s To child6_e
                c_idx6 = c_yr - base_year
                If y_idx = c_idx6 Then flg6 = 1
                If flg6 = 1 Then
                    child_count(y_idx, c_idx6) = child_count(y_idx, c_idx6) + 1
                End If
            Next
            flg7 = 0
            For c_yr As Double = child7_s To child7_e
                c_idx7 = c_yr - base_year
                If y_idx = c_idx7 Then flg7 = 1
                If flg7 = 1 Then
                    child_count(y_idx, c_idx7) = child_count(y_idx, c_idx7) + 1
                End If
            Next
            flg8 = 0
            For c_yr As Double = child8_s To child8_e
                c_idx8 = c_yr - base_year
                If y_idx = c_idx8 Then flg8 = 1
                If flg8 = 1 Then
                    child_count(y_idx, c_idx8) = child_count(y_idx, c_idx8) + 1
                End If
            Next
        Next

        '年度ごとの障害年金
        Dim y_idx2 As Double
        Dim disa_sum() As Double
        Dim start_flg As Integer
        Dim n_idx As Double, emp_a As Double, emp_b As Double, disa_val As Double, disa_val2 As Double

        For yr As Double = base_year To honnin_end
            y_idx2 = yr - base_year
            ' disa_sum is made new each year, and only its slot for the current year is used.
            disa_sum = Array.CreateInstance(GetType(Double), 100)
            start_flg = 0
            ' Evaluation years after haigu_limit skip the inner loop entirely, so their rows of
            ' disa_total keep 0.
            If yr <= haigu_limit Then
                For yr2 As Double = base_year To honnin_end
                    n_idx = yr2 - base_year
                    ' start_flg limits the sum to years n_idx from y_idx2 onward, in the same way
                    ' flg1 does in the child-count loop.
                    If y_idx2 = n_idx Then start_flg = 1
                    If start_flg = 1 Then
                        If child_count(y_idx2, n_idx) = 1 Then
                            ' The child amount is one rate for the first two children and another
                            ' for each child after that. For example, with dis_chi1_val 20 and
                            ' dis_chi2_val 7, four children give 40 + 14 = 54.
                            child_val(n_idx) = disurv(0).dis_chi1_val
                        ElseIf child_count(y_idx2, n_idx) = 2 Then
                            child_val(n_idx) = disurv(0).dis_chi1_val * 2
                        ElseIf child_count(y_idx2, n_idx) > 2 Then
                            child_val(n_idx) = disurv(0).dis_chi1_val * 2 + (child_count(y_idx2, n_idx) - 2) * disurv(0).dis_chi2_val
                        Else
                            child_val(n_idx) = 0
                        End If
                        ' The base amount is the product of two master values. It does not change
                        ' with the year or the child count.
                        base_val(n_idx) = disurv(0).dis_base_val * disurv(0).dis_base2_val
                        ' When both average earnings are zero, the employee and additional parts
                        ' are both 0, so only the base and child amounts remain.
                        If ave_earn1 = 0 And ave_earn2 = 0 Then
                            emp_val(n_idx) = 0
                        Else
                            ' Two employee-pension figures are built from the monthly average
                            ' earnings (per-mille rate times months insured). The larger one is
                            ' used. The * 10000 here and the / 10000 below cancel, so the stored
                            ' amount is the larger figure times dis_emp7_val.
                            emp_a = ave_earn1 * disurv(0).dis_emp1_val / 1000 * ins_age1 + ave_earn2 * disurv(0).dis_emp2_val / 1000 * ins_age2
                            ' For example, ave_earn1 of 200, dis_emp1_val of 5 and ins_age1 of
                            ' 300, with no second earnings, give emp_a = 200 * 5 / 1000 * 300 =
                            ' 300. With dis_emp3_val of 4 and dis_emp5_val and dis_emp6_val of 1,
                            ' emp_b is 240, so emp_a is kept.
                            emp_b = (ave_earn1 * disurv(0).dis_emp3_val / 1000 * ins_age1 + ave_earn2 * disurv(0).dis_emp4_val / 1000 * ins_age2) * disurv(0).dis_emp5_val * disurv(0).dis_emp6_val
                            If emp_a < emp_b Then
                                emp_val(n_idx) = emp_b * disurv(0).dis_emp7_val * 10000
                            Else
                                ' When the two figures are equal, this branch is taken, so ties
                                ' use emp_a.
                                emp_val(n_idx) = emp_a * disurv(0).dis_emp7_val * 10000
                            End If
                        End If
                        If ave_earn1 = 0 And ave_earn2 = 0 Then
                            add_val(n_idx) = 0
                        Else
                            ' When earnings exist, add_val is the master's dis_add_val in each
                            ' year of the loop, and 0 when honnin_end is 0.
                            If yr2 > honnin_end Or honnin_end = 0 Then
                                add_val(n_idx) = 0
                            Else
                                add_val(n_idx) = disurv(0).dis_add_val
                            End If
                        End If
                        ' All parts are divided by 10,000 here, as the disability rows were
                        ' earlier, so disa_total is in the same scaled unit as Oth_incb105 to 107.
                        disa_base(y_idx2, n_idx) = (base_val(n_idx) + child_val(n_idx)) / 10000
                        disa_emp(y_idx2, n_idx) = emp_val(n_idx) / 10000
                        ' add_val is divided by 10,000 only at this point, so the add_val array
                        ' itself keeps the master's unscaled amount.
                        disa_val = disa_base(y_idx2, n_idx) + disa_emp(y_idx2, n_idx) + add_val(n_idx) / 10000
                        disa_val2 = disa_val
                        disa_total(y_idx2, n_idx) = disa_val2
                        ' The sum is kept in the slot of the evaluation year, which is the only
                        ' slot of disa_sum read after the inner loop.
                        disa_sum(y_idx2) = disa_sum(y_idx2) + disa_total(y_idx2, n_idx)
                    End If
                Next
                ' disa_sum holds the disability total over all remaining years, not one year. The
                ' current year's own amount is then taken off one and a half times. For example,
                ' three remaining years of 100 each give 300 - 150 = 150.
                disa_money(y_idx2) = disa_sum(y_idx2) - disa_total(y_idx2, y_idx2) * 1.5
            Else
                disa_money(y_idx2) = 0
            End If
        Next


        '⑩個人年金（見込額）
        '<OK>
        Dim old_penyen_pay_up As moneyDataSet.oth_incomeyear_tblDataTable
        ' 企業年金 is fetched for name1 only, so row 19 shows only 本人's amounts.
        old_penyen_pay_up = Mee.Oth_incomeyear_tblTableAdapter.sum_val2(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "企業年金", CInt(b_date_now), CInt(term_end_d), name1)

        If (old_oth_incb1_budget.Rows.Count > 0) Then
            ' Row 19's rate is oth_inc_up_per2 from the same budget row that supplied the pension
            ' rate.
            xlSheet.Cells(19, 5) = old_oth_incb1_budget(0).oth_inc_up_per2 / 100
        End If

        For i = 0 To old_penyen_pay_up.Rows.Count - 1
            k1 = old_penyen_pay_up(i).year - b_date_now + 6
            k2 = old_penyen_pay_up(i).year - b_date_now
            xlSheet.Cells(19, k1) = old_penyen_pay_up(i).values
            ' Each 企業年金 value goes both to row 19 and into all_inc_earn101 for the same slot.
            ' Repeated years overwrite the cell but add up in the array.
            all_inc_earn101(k2) += old_penyen_pay_up(i).values
        Next

        '(11)年金以外の保険金等の受取額(見込額)
        Dim old_penyen_pay_up1 As moneyDataSet.oth_incomeyear_tblDataTable
        ' This call passes no person name, unlike the 企業年金 query above. Its values are shown in
        ' row 20 and added to the scenario income the same way.
        old_penyen_pay_up1 = Mee.Oth_incomeyear_tblTableAdapter.sum_val1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "私的年金", CInt(b_date_now), CInt(term_end_d))

        If (old_oth_incb1_budget.Rows.Count > 0) Then
            xlSheet.Cells(20, 5) = old_oth_incb1_budget(0).oth_inc_up_per3 / 100
        End If

        For i = 0 To old_penyen_pay_up1.Rows.Count - 1
            k1 = old_penyen_pay_up1(i).year - b_date_now + 6
            k2 = old_penyen_pay_up1(i).year - b_date_now
            xlSheet.Cells(20, k1) = old_penyen_pay_up1(i).values
            all_inc_earn101(k2) += old_penyen_pay_up1(i).values
        Next


        '⑫利子・配当・不動産所得（見込額）
        '<OK>
        Dim increase_bu_dep1 As moneyDataSet.increase_budget_dep_tblDataTable
        ' Row 0 of this table supplies the growth rates of assets ① to ③, as well as the rate used
        ' as a divisor in the last loop. Several later reads of it depend on that row being
        ' present.
        increase_bu_dep1 = Mee.Increase_budget_dep_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        Dim from_to11 As moneyDataSet.from_to_tblDataTable
        ' GetDataByTo returns the transfers whose target is 利子・配当・不動産. Each row gives a year, a
        ' val and a flg.
        from_to11 = Mee.From_to_tblTableAdapter.GetDataByTo(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "利子・配当・不動産")

        Dim x7 As Integer, y7 As Integer

        For i = 0 To from_to11.Rows.Count - 1
            ' flg = 1 is a one-off amount in that year. Any other value repeats the amount from
            ' that year to the slot for age 100.
            If from_to11(i).flg = 1 Then
                ' Here the year of from_to_tbl is offset by 本人's age, not by the base year. Slot 0
                ' therefore lines up with the base year only when these years are on the age
                ' scale.
                k1 = from_to11(i).year - s_year
                ' A slot counts as marked when its value equals its own index. Slot 0 always reads
                ' 0, so it is always treated as marked.
                all_inc_earn104(k1) = k1
                ' Amounts are added rather than assigned, so several one-off rows in the same year
                ' stack up.
                all_inc_earn102(k1) = all_inc_earn102(k1) + from_to11(i).val
            Else
                ' For example, with 本人 aged 40, a repeating row for year 45 adds its val to slots
                ' 5 through 60 and marks each of those slots.
                x7 = from_to11(i).year - s_year
                y7 = 100 - s_year
                For x8 = x7 To y7
                    all_inc_earn104(x8) = x8
                    all_inc_earn102(x8) = all_inc_earn102(x8) + from_to11(i).val
                Next x8
            End If
        Next i

        '補正
        For i = s_year - s_year To n - s_year
            ' Slots marked in all_inc_earn104 keep the raw amount. Any other slot is scaled by 1 +
            ' re_interd_up_per / 100, so an amount of 100 at 3% would become 103.
            If all_inc_earn104(i) = i Then
                all_inc_earn105(i) = all_inc_earn102(i)
            Else
                ' This reads row 0 of increase_budget_in_tbl without a row check, so the plan must
                ' have that row here.
                all_inc_earn105(i) = (all_inc_earn102(i)) * (1 + (old_oth_incb1_budget(0).re_interd_up_per / 100))
            End If
            all_inc_earn106(i) = all_inc_earn106(i) + all_inc_earn105(i)
        Next

        Dim interdyear As moneyDataSet.eme_re_interdyear_tblDataTable
        ' The eme_re_interdyear rows fill all_inc_earn103 over the same year range as the other
        ' scenario queries.
        interdyear = Mee.Eme_re_interdyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(b_date_now), CInt(term_end_d), 4)
        If (old_oth_incb1_budget.Rows.Count > 0) Then
            xlSheet.Cells(21, 5) = old_oth_incb1_budget(0).re_interd_up_per / 100
        End If

        For i = 0 To interdyear.Rows.Count - 1
            k1 = interdyear(i).year - b_date_now
            k2 = interdyear(i).year - b_date_now
            ' Interest values overwrite the slot, so the last row for a year wins.
            all_inc_earn103(k1) = interdyear(i).values
        Next
        ' The loop runs from slot 0 to n - s_year, so row 21 is written for each year until 本人
        ' turns 100. It shows 0 where neither source has an amount.
        For i = s_year - s_year To n - s_year
            k1 = i + 6
            ' Row 21 shows the interest from eme_re_interdyear plus the adjusted from_to amounts
            ' for the same slot. The same sum goes into all_inc_earn101 on the next line.
            xlSheet.Cells(21, k1) = all_inc_earn103(i) + all_inc_earn106(i)
            all_inc_earn101(i) = all_inc_earn101(i) + all_inc_earn103(i) + all_inc_earn106(i)
        Next


        '㉑普通教育奨励金(事業主、公的機関支給)
        '<OK>
        Dim em_tmp_inc1 As moneyDataSet.eme_tmp_incomeyear_tblDataTable
        ' Rows 22 and 23 follow the pattern of row 15. The rate comes from budget row 0 into
        ' column 5, each year's value goes into its column, and the value is added to
        ' all_inc_earn101.
        em_tmp_inc1 = Mee.Eme_tmp_incomeyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), b_date_now, term_end_d, 4)
        If (old_oth_incb1_budget.Rows.Count > 0) Then
            xlSheet.Cells(22, 5) = old_oth_incb1_budget(0).tmp_inc_up_per / 100
        End If

        For i = 0 To em_tmp_inc1.Rows.Count - 1

            k1 = em_tmp_inc1(i).year - b_date_now + 6
            k2 = em_tmp_inc1(i).year - b_date_now
            xlSheet.Cells(22, k1) = em_tmp_inc1(i).values
            all_inc_earn101(k2) += em_tmp_inc1(i).values
        Next

        '㉑普通教育奨励金(事業主、公的機関支給以外)
        '<OK>
        Dim em_tmp_inc2 As moneyDataSet.eme_ano_incomeyear_tblDataTable
        em_tmp_inc2 = Mee.Eme_ano_incomeyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(b_date_now), CInt(term_end_d), 4)
        If (old_oth_incb1_budget.Rows.Count > 0) Then
            xlSheet.Cells(23, 5) = old_oth_incb1_budget(0).ano_inc_up_per / 100
        End If
        For i = 0 To em_tmp_inc2.Rows.Count - 1

            k1 = em_tmp_inc2(i).year - b_date_now + 6
            k2 = em_tmp_inc2(i).year - b_date_now
            xlSheet.Cells(23, k1) = em_tmp_inc2(i).values
            all_inc_earn101(k2) += em_tmp_inc2(i).values
        Next

        '<OK>
        '㉑保険給付(傷害・医療休業給付）
        Dim soc_inssyear As moneyDataSet.soc_ins_tblDataTable
        ' minn3 collects all scenario spending per year slot. It gets every expense row below,
        ' even where the sheet cell shows two amounts combined.
        Dim minn3(99) As Double
        ' soc_inssyear supplies only the row 25 rate. The yearly values come from eme_soc_insyear
        ' below.
        soc_inssyear = Mee.Soc_ins_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        If (soc_inssyear.Rows.Count > 0) Then
            If (soc_inssyear(0).Isgrowth_rateNull = False) Then
                ' A null growth_rate leaves the row 25 rate cell blank, even when the row exists.
                xlSheet.Cells(25, 5) = soc_inssyear(0).growth_rate / 100
            End If
        End If

        Dim soc_insyear1 As moneyDataSet.eme_soc_insyear_tblDataTable
        soc_insyear1 = Mee.Eme_soc_insyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(b_date_now), CInt(term_end_d), 4)

        For i = 0 To soc_insyear1.Rows.Count - 1

            k1 = soc_insyear1(i).year - b_date_now + 6
            k2 = soc_insyear1(i).year - b_date_now
            ' Social insurance and tax rows expose their amount as value rather than values.
            xlSheet.Cells(25, k1) = soc_insyear1(i).value
            minn3(k2) += soc_insyear1(i).value
        Next

        '⑭税金（所得税・住民税）
        '<OK>
        Dim tax1 As moneyDataSet.tax_tblDataTable
        Dim tax_year2 As moneyDataSet.eme_taxyear_tblDataTable
        tax1 = Mee.Tax_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        If (tax1.Rows.Count > 0) Then
            If (tax1(0).Isgrowth_rateNull = False) Then
                xlSheet.Cells(26, 5) = tax1(0).growth_rate / 100
            End If
        End If

        tax_year2 = Mee.Eme_taxyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(b_date_now), CInt(term_end_d), 4)

        For i = 0 To tax_year2.Rows.Count - 1

            k1 = tax_year2(i).year - b_date_now + 6
            k2 = tax_year2(i).year - b_date_now
            xlSheet.Cells(26, k1) = tax_year2(i).value
            ' Taxes count as spending, so each year's tax adds to minn3 rather than reducing
            ' all_inc_earn101.
            minn3(k2) += tax_year2(i).value
        Next

        '㉓生活費
        '<OK>
        Dim budget_up11 As moneyDataSet.increase_budget_pay_tblDataTable
        budget_up11 = Mee.Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        If (budget_up11.Rows.Count > 0) Then
            xlSheet.Cells(27, 5) = budget_up11(0).payment_up_per / 100
        End If

        Dim paymentyear2 As moneyDataSet.paymentyear_tblDataTable
        paymentyear2 = Mee.Paymentyear_tblTableAdapter.GetDataBy(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(b_date_now), CInt(term_end_d))

        Dim ippan_seikatsu_money(99) As Double
        For i = 0 To paymentyear2.Rows.Count - 1
            ' Row 27 first gets the general living cost. The automatic living cost below may then
            ' replace the cell with a sum.
            k1 = paymentyear2(i).year - b_date_now + 6
            k2 = paymentyear2(i).year - b_date_now
            xlSheet.Cells(27, k1) = paymentyear2(i).values
            ' ippan_seikatsu_money keeps the general living cost per slot by assignment, so only
            ' the last row for a year is stored. The next block reads it to decide whether row 27
            ' shows a sum.
            ippan_seikatsu_money(k2) = paymentyear2(i).values
            minn3(k2) += paymentyear2(i).values
        Next

        '⑬次生活費（自動計算）(分析、生活設計で使用)
        Dim eme_second_life2 As moneyDataSet.eme_second_lifeyear_tblDataTable
        eme_second_life2 = Mee.Eme_second_lifeyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 4, CInt(b_date_now), CInt(term_end_d))

        For i = 0 To eme_second_life2.Rows.Count - 1
            k1 = eme_second_life2(i).year - b_date_now + 6
            k2 = eme_second_life2(i).year - b_date_now
            ' When both general and automatic living costs exist for a year, the cell shows their
            ' sum.
            If (ippan_seikatsu_money(k2) = 0) Then
                ' For example, an automatic cost of 120 in a year with a general cost of 30 shows
                ' 150 in row 27. minn3 receives 30 and 120 separately, which is also 150.
                xlSheet.Cells(27, k1) = eme_second_life2(i).values
            Else
                xlSheet.Cells(27, k1) = eme_second_life2(i).values + ippan_seikatsu_money(k2)
            End If
            ' The automatic living cost is added to minn3 whether or not a general cost exists for
            ' the year.
            minn3(k2) += eme_second_life2(i).values
        Next

        '㉔支払(遺族年金)項目
        '<OK>
        Dim disability_yearmoney1(99) As Double
        ' disability_yearmoney1 holds the c1 amounts only so the row 28 cell can be combined.
        ' disability_yearmoney holds the c2 amounts that the kekka2 suffix sum takes off.
        Dim disability_yearmoney(99) As Double

        If (budget_up11.Rows.Count > 0) Then
            ' Row 28's rate is disp_up_per, read from the same budget row as the living cost rate.
            xlSheet.Cells(28, 5) = budget_up11(0).disp_up_per / 100
        End If


        Dim arrd_found_c11 As moneyDataSet.arrd_found_c1year_tblDataTable
        Dim arrd_found_c21 As moneyDataSet.arrd_found_c2year_tblDataTable

        ' The c1 and c2 rows cover the same years. They are combined in row 28 the same way the
        ' two living costs are combined in row 27.
        arrd_found_c11 = Mee.Arrd_found_c1year_tblTableAdapter.GetDataBy(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 4, CInt(b_date_now), CInt(term_end_d))
        arrd_found_c21 = Mee.Arrd_found_c2year_tblTableAdapter.GetDataBy(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 4, CInt(b_date_now), CInt(term_end_d))

        For i = 0 To arrd_found_c11.Rows.Count - 1
            k1 = arrd_found_c11(i).year - b_date_now + 6
            k2 = arrd_found_c11(i).year - b_date_now
            ' Because this is an assignment, a later c1 row for the same year replaces the stored
            ' amount used in the row 28 sum.
            disability_yearmoney1(k2) = arrd_found_c11(i).values
            xlSheet.Cells(28, k1) = arrd_found_c11(i).values
            minn3(k2) += arrd_found_c11(i).values
        Next
        For i = 0 To arrd_found_c21.Rows.Count - 1
            k1 = arrd_found_c21(i).year - b_date_now + 6
            k2 = arrd_found_c21(i).year - b_date_now
            ' disability_yearmoney keeps only the c2 part, which is later taken back out of the
            ' spending totals.
            If (disability_yearmoney1(k2) = 0) Then
                xlSheet.Cells(28, k1) = arrd_found_c21(i).values
            Else
                xlSheet.Cells(28, k1) = arrd_found_c21(i).values + disability_yearmoney1(k2)
            End If
            minn3(k2) += arrd_found_c21(i).values
            disability_yearmoney(k2) = arrd_found_c21(i).values
        Next

        '⑬住宅(自動計算)
        '<OK>
        If (budget_up11.Rows.Count > 0) Then
            ' Only the rate of row 29 is written here. The row's yearly values come from the
            ' house-cost loop after the house table.
            xlSheet.Cells(29, 5) = budget_up11(0).housing_up_per / 100
        End If

        Dim eme_house_mst1 As moneyDataSet.eme_houseyear_tblDataTable
        ' The yearly house rows fetched here are not written yet. The house-cost loop later
        ' matches them to houses by house_no.
        eme_house_mst1 = Mee.Eme_houseyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 4, CInt(b_date_now), CInt(term_end_d))

        '②教育費
        '<OK>

        If (budget_up11.Rows.Count > 0) Then
            xlSheet.Cells(30, 5) = budget_up11(0).education_up_per / 100
        End If

        Dim kyoiku_year As moneyDataSet.eme_child_eduyear_tblDataTable
        kyoiku_year = Mee.Eme_child_eduyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 4, CInt(b_date_now), CInt(term_end_d))


        For i = 0 To kyoiku_year.Rows.Count - 1
            k1 = kyoiku_year(i).year - b_date_now + 6
            k2 = kyoiku_year(i).year - b_date_now
            ' Education costs go to row 30 and into minn3. Several rows for one year overwrite the
            ' cell but add up in minn3.
            xlSheet.Cells(30, k1) = kyoiku_year(i).values
            minn3(k2) += kyoiku_year(i).values
        Next


        '変更後(自動計算)
        xlSheet.Cells(31, 5) = "0.0%"
        ' Row 31's rate cell receives fixed text rather than a number from the budget table.
        Dim esitumon As moneyDataSet.eme_child_maryear_tblDataTable
        esitumon = Mee.Eme_child_maryear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 4, CInt(b_date_now), CInt(term_end_d))


        For i = 0 To esitumon.Rows.Count - 1
            k1 = esitumon(i).year - b_date_now + 6
            k2 = esitumon(i).year - b_date_now
            xlSheet.Cells(31, k1) = esitumon(i).values
            minn3(k2) += esitumon(i).values
        Next

        '㉘耐久消費財
        '<OK>
        If (budget_up11.Rows.Count > 0) Then
            xlSheet.Cells(32, 5) = budget_up11(0).durable_goods_ip_per / 100
        End If

        Dim seikatsu_bokin2 As moneyDataSet.eme_durable_goodsyear_tblDataTable
        seikatsu_bokin2 = Mee.Eme_durable_goodsyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 4, CInt(b_date_now), CInt(term_end_d))

        ' Rows 32 and 33 follow the same pattern. Each rate comes from budget row 0, each year's
        ' value is shown, and the value is added to minn3.
        For i = 0 To seikatsu_bokin2.Rows.Count - 1
            k1 = seikatsu_bokin2(i).year - b_date_now + 6
            k2 = seikatsu_bokin2(i).year - b_date_now
            xlSheet.Cells(32, k1) = seikatsu_bokin2(i).values
            minn3(k2) += seikatsu_bokin2(i).values
        Next

        '㉟余暇
        '<OK>
        If (budget_up11.Rows.Count > 0) Then
            xlSheet.Cells(33, 5) = budget_up11(0).leisure_up_per / 100
        End If

        Dim Minn1 As moneyDataSet.eme_leisureyear_tblDataTable
        Minn1 = Mee.Eme_leisureyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 4, CInt(b_date_now), CInt(term_end_d))

        For i = 0 To Minn1.Rows.Count - 1
            k1 = Minn1(i).year - b_date_now + 6
            k2 = Minn1(i).year - b_date_now
            xlSheet.Cells(33, k1) = Minn1(i).values
            minn3(k2) += Minn1(i).values
        Next

        '㊱借入金返済額（活用）(自動計算)
        '<OK>
        Dim debt_payment1 As moneyDataSet.eme_loanyear_tblDataTable
        debt_payment1 = Mee.Eme_loanyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 4, CInt(b_date_now), CInt(term_end_d))


        For i = 0 To debt_payment1.Rows.Count - 1
            k1 = debt_payment1(i).year - b_date_now + 6
            k2 = debt_payment1(i).year - b_date_now
            ' Rows 34, 35 and 36 have no rate cell written, only yearly values. Each value is also
            ' added to minn3.
            xlSheet.Cells(34, k1) = debt_payment1(i).values
            minn3(k2) += debt_payment1(i).values
        Next

        '所得保証保険(傷害・就業不能)

        Dim liinsyear As moneyDataSet.eme_life_insyear_tblDataTable


        liinsyear = Mee.Eme_life_insyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 4, CInt(b_date_now), CInt(term_end_d))

        For i = 0 To liinsyear.Rows.Count - 1

            k1 = liinsyear(i).year - b_date_now + 6
            k2 = liinsyear(i).year - b_date_now
            xlSheet.Cells(35, k1) = liinsyear(i).values
            minn3(k2) += liinsyear(i).values

        Next

        '生命保険(死亡)
        '<OK>
        Dim Eme_damage_ins_pro1 As moneyDataSet.eme_damage_insyear_tblDataTable

        Eme_damage_ins_pro1 = Mee.Eme_damage_insyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 4, CInt(b_date_now), CInt(term_end_d))

        For i = 0 To Eme_damage_ins_pro1.Rows.Count - 1
            k1 = Eme_damage_ins_pro1(i).year - b_date_now + 6
            k2 = Eme_damage_ins_pro1(i).year - b_date_now
            xlSheet.Cells(36, k1) = Eme_damage_ins_pro1(i).values
            minn3(k2) += Eme_damage_ins_pro1(i).values
        Next

        '介護一時金
        Dim nursing_money() As Double = Array.CreateInstance(GetType(Double), 100)
        Dim arrd_found_d1year As moneyDataSet.arrd_found_dyear_tblDataTable

        If (budget_up11.Rows.Count > 0) Then
            ' Row 37's rate is detha_arrd_up_per from the same budget row.
            xlSheet.Cells(37, 5) = budget_up11(0).detha_arrd_up_per / 100
        End If
        arrd_found_d1year = Mee.Arrd_found_dyear_tblTableAdapter.GetDataBy(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 4, CInt(b_date_now), CInt(term_end_d))

        For i = 0 To arrd_found_d1year.Rows.Count - 1
            k1 = arrd_found_d1year(i).year - b_date_now + 6
            k2 = arrd_found_d1year(i).year - b_date_now
            xlSheet.Cells(37, k1) = arrd_found_d1year(i).values
            minn3(k2) += arrd_found_d1year(i).values
            ' nursing_money keeps this amount per slot because the kekka2 suffix sum takes it off
            ' again, one slot later.
            nursing_money(k2) = arrd_found_d1year(i).values
        Next

        '障害者給付金
        Dim bus_ben_year As moneyDataSet.bus_bene_cyear_tblDataTable

        bus_ben_year = Mee.Bus_bene_cyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 2, CInt(b_date_now), CInt(term_end_d))

        ' Row 43 is shown only and is not added to any total.
        For i = 0 To bus_ben_year.Rows.Count - 1
            k1 = bus_ben_year(i).year - b_date_now + 6
            Dim kekka As Double = bus_ben_year(i).values
            xlSheet.Cells(43, k1) = kekka
        Next


        '住宅表
        '住宅表を作成する

        Dim ele As moneyDataSet.eme_house_tblDataTable
        '最大三件であるsel <4は本人のhouse住宅
        ele = Mee.Eme_house_tblTableAdapter.top3_sel(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 4)

        ' Only the first three houses have sheet rows (44–46 for aid, 47–49 for schedule). A
        ' fourth house writes nothing here.
        For i = 0 To ele.Rows.Count - 1
            ' Houses with a null house_no or sche_year write no aid or schedule cells.
            If (ele(i).Ishouse_noNull = False) Then
                If (ele(i).Issche_yearNull = False) Then
                    ' The aid loop writes sche_year + 1 columns but the schedule loop writes
                    ' sche_year columns. For example, sche_year 10 puts aid_val in F..P and
                    ' sche_val in F..O.
                    For ii = 0 To ele(i).sche_year
                        k1 = ii + 6
                        ' A null aid_val leaves that house's aid cells blank. A null sche_val does
                        ' the same in the second loop.
                        If ele(i).Isaid_valNull = False Then
                            If i = 0 Then
                                xlSheet.Cells(44, k1) = ele(i).aid_val
                            ElseIf i = 1 Then
                                xlSheet.Cells(45, k1) = ele(i).aid_val
                            ElseIf i = 2 Then
                                xlSheet.Cells(46, k1) = ele(i).aid_val

                            End If
                        End If
                    Next
                    For iii = 0 To ele(i).sche_year - 1
                        k1 = iii + 6
                        If ele(i).Issche_valNull = False Then
                            If i = 0 Then
                                xlSheet.Cells(47, k1) = ele(i).sche_val
                            ElseIf i = 1 Then
                                xlSheet.Cells(48, k1) = ele(i).sche_val
                            ElseIf i = 2 Then
                                xlSheet.Cells(49, k1) = ele(i).sche_val

                            End If

                        End If
                    Next
                End If
            End If
        Next

        ' house_year(h, slot) collects the loan and down payment per house, and house_year1(h,
        ' slot) the other costs and property tax. housesum(h) keeps the house's sche_year, which
        ' decides when these totals count in kekka2.
        Dim house_year(99, 99) As Double
        Dim house_year1(99, 99) As Double
        Dim housesum(99) As Double

        '住宅コストの算出
        Dim house_sum(99) As Double
        Dim nowhousenum As Integer = 0

        ' nowhousenum only changes after a row of eme_houseyear matches a house. It ends as the
        ' index of the last matching house and bounds the house loops below.
        For i = 0 To ele.Rows.Count - 1

            ' Every yearly house row is checked against every house. A row whose house_no matches
            ' no house in ele adds nothing to row 29 or to the house totals.
            For j = 0 To eme_house_mst1.Rows.Count - 1
                If (ele(i).house_no = eme_house_mst1(j).house_no) Then
                    nowhousenum = i
                    k2 = eme_house_mst1(j).year - b_date_now
                    If (eme_house_mst1(j).Isdown_paymentNull = False) Then
                        ' With a down payment of 0, only loan_val goes into house_year and only
                        ' house_oth into house_year1. A non-zero down payment is added to
                        ' house_year, and property_tax, when present, to house_year1. A null down
                        ' payment is handled like 0.
                        If (eme_house_mst1(j).down_payment = 0) Then
                            house_year(nowhousenum, k2) = house_year(nowhousenum, k2) + eme_house_mst1(j).loan_val
                            house_year1(nowhousenum, k2) = house_year1(nowhousenum, k2) + eme_house_mst1(j).house_oth
                        Else
                            house_year(nowhousenum, k2) = house_year(nowhousenum, k2) + eme_house_mst1(j).loan_val + eme_house_mst1(j).down_payment
                            If (eme_house_mst1(j).Isproperty_taxNull = False) Then
                                house_year1(nowhousenum, k2) = house_year1(nowhousenum, k2) + eme_house_mst1(j).house_oth + eme_house_mst1(j).property_tax
                            Else
                                house_year1(nowhousenum, k2) = house_year1(nowhousenum, k2) + eme_house_mst1(j).house_oth
                            End If
                        End If
                    Else
                        house_year(nowhousenum, k2) = house_year(nowhousenum, k2) + eme_house_mst1(j).loan_val
                        house_year1(nowhousenum, k2) = house_year1(nowhousenum, k2) + eme_house_mst1(j).house_oth
                    End If

                    If (ele(i).Issche_yearNull = False) Then
                        ' housesum takes the matching house's sche_year. When sche_year is null it
                        ' keeps 0, so that house's loan total counts from slot 0 in kekka2, and
                        ' its property tax is taken off only in slot 0 by the second house loop
                        ' there.
                        housesum(nowhousenum) = ele(i).sche_year
                    End If

                    '合計する
                    k1 = eme_house_mst1(j).year - b_date_now + 6

                    ' The single-year total in house_sum depends on the slot and the schedule. For
                    ' example, with sche_year 10, loan_val 100, house_oth 20, property_tax 5 and
                    ' no down payment, slot 0 gives 120, slot 3 gives 115 and slot 12 gives 120.
                    ' With a down payment of 300, the same slots give 425, 420 and 425.
                    If (eme_house_mst1(j).Isdown_paymentNull = False) Then
                        If (eme_house_mst1(j).down_payment = 0) Then
                            If (k2 = 0) Then
                                house_sum(k2) = house_sum(k2) + eme_house_mst1(j).loan_val + eme_house_mst1(j).house_oth + eme_house_mst1(j).down_payment
                            Else
                                If (k2 < housesum(nowhousenum)) Then
                                    house_sum(k2) = house_sum(k2) + eme_house_mst1(j).loan_val + eme_house_mst1(j).house_oth + eme_house_mst1(j).down_payment - eme_house_mst1(j).property_tax
                                Else
                                    house_sum(k2) = house_sum(k2) + eme_house_mst1(j).loan_val + eme_house_mst1(j).house_oth + eme_house_mst1(j).down_payment
                                End If
                            End If
                        Else
                            If (k2 = 0) Then
                                If (eme_house_mst1(j).Isproperty_taxNull = False) Then
                                    house_sum(k2) = house_sum(k2) + eme_house_mst1(j).loan_val + eme_house_mst1(j).house_oth + eme_house_mst1(j).down_payment + eme_house_mst1(j).property_tax
                                Else
                                    house_sum(k2) = house_sum(k2) + eme_house_mst1(j).loan_val + eme_house_mst1(j).house_oth + eme_house_mst1(j).down_payment
                                End If
                            Else
                                If (k2 < housesum(nowhousenum)) Then
                                    house_sum(k2) = house_sum(k2) + eme_house_mst1(j).loan_val + eme_house_mst1(j).house_oth + eme_house_mst1(j).down_payment
                                Else
                                    If (eme_house_mst1(j).Isproperty_taxNull = False) Then
                                        house_sum(k2) = house_sum(k2) + eme_house_mst1(j).loan_val + eme_house_mst1(j).house_oth + eme_house_mst1(j).down_payment + eme_house_mst1(j).property_tax
                                    Else
                                        house_sum(k2) = house_sum(k2) + eme_house_mst1(j).loan_val + eme_house_mst1(j).house_oth + eme_house_mst1(j).down_payment
                                    End If
                                End If
                            End If
                        End If
                        ' Row 29 is rewritten after each matching record, so each column ends with
                        ' the total after the last record for that year.
                        xlSheet.Cells(29, k1) = house_sum(k2)
                    Else
                        If (k2 = 0) Then
                            house_sum(k2) = house_sum(k2) + eme_house_mst1(j).loan_val + eme_house_mst1(j).house_oth
                        Else
                            If (k2 < housesum(nowhousenum)) Then
                                If (eme_house_mst1(j).Isproperty_taxNull = False) Then
                                    house_sum(k2) = house_sum(k2) + eme_house_mst1(j).loan_val + eme_house_mst1(j).house_oth - eme_house_mst1(j).property_tax
                                Else
                                    house_sum(k2) = house_sum(k2) + eme_house_mst1(j).loan_val + eme_house_mst1(j).house_oth
                                End If
                            Else
                                house_sum(k2) = house_sum(k2) + eme_house_mst1(j).loan_val + eme_house_mst1(j).house_oth
                            End If
                        End If
                        xlSheet.Cells(29, k1) = house_sum(k2)
                    End If
                    nowhousenum = i
                End If
            Next
        Next

        '返済累計用
        Dim houseyear(99, 99) As Double
        Dim houseyear1(99, 99) As Double

        ' Per-house suffix sums of loan and other costs, built the same way as haigu_nenkin_sum.
        ' Only slots 0 to nowhousenum are filled.
        For i = 0 To nowhousenum
            ' For example, house 0 with loans of 100 in slots 2 and 3 and none later gives
            ' houseyear(0, k) of 200 for k up to 2, and 100 at k = 3.
            For j As Double = b_date_now To term_end_d
                k1 = term_end_d - j
                k2 = j - b_date_now

                houseyear1(i, k1) = houseyear1(i, k1 + 1) + house_year1(i, k1)
                houseyear(i, k1) = houseyear(i, k1 + 1) + house_year(i, k1)
            Next
        Next

        Dim fin_asset1 As moneyDataSet.from_to_tblDataTable
        Dim fin_asset2 As moneyDataSet.from_to_tblDataTable
        Dim fin_asset3 As moneyDataSet.from_to_tblDataTable
        Dim fin_asset4 As moneyDataSet.from_to_tblDataTable

        ' The arrays keep the four assets apart. Asset ① uses kin_tmp1 for transfers in and
        ' kin_not_olds for transfers out, with old_fin1 and old_fins1 as balances. Asset ② uses
        ' kin_tmp2 and kin_rezult2 with old_fin2 and old_fins2. Asset ③ uses kin_rezult3 and
        ' kin_rezult5 with old_fin3 and old_fins3. Asset ④'s transfers, kin_rezult4 in and
        ' kin_rezult1 out, feed only risoku.
        Dim old_result_sum(99) As Double
        Dim kin_tmp1(99) As Double
        Dim kin_not_olds(99) As Double
        Dim old_fin1(99) As Double
        Dim old_fins1(99) As Double
        Dim old_result_sum2(99) As Double
        Dim kin_tmp2(99) As Double
        Dim kin_rezult2(99) As Double
        Dim old_fin2(99) As Double
        Dim old_fins2(99) As Double
        Dim old_fint2(99) As Double
        Dim kin_ano1(99) As Double
        Dim old_result_fin2(99) As Double
        Dim old_fint4(99) As Double
        Dim kin_ano4(99) As Double
        Dim old_result_fin4(99) As Double
        Dim kin_rezult3(99) As Double
        Dim kin_rezult5(99) As Double
        Dim old_fin3(99) As Double
        Dim old_fins3(99) As Double
        Dim old_fint3(99) As Double
        Dim kin_ano2(99) As Double
        Dim old_result_fin3(99) As Double
        Dim old_fint5(99) As Double
        Dim kin_ano5(99) As Double
        Dim old_result_fin5(99) As Double
        Dim kin_rezult4(99) As Double
        Dim kin_rezult1(99) As Double
        Dim old_fin_tax1(99) As Double
        Dim old_fin_tax2(99) As Double
        Dim old_fin_tax3(99) As Double
        Dim kin_ano3(99) As Double
        Dim old_fin_tax4(99) As Double
        Dim old_fint6(99) As Double
        Dim kin_ano6(99) As Double
        Dim old_result_fin6(99) As Double


        ' Transfers into asset ① (GetDataByTo) are added, and transfers out of it (GetDataByFrom,
        ' below) are subtracted. Each uses the same one-off or repeating rule.
        fin_asset1 = Mee.From_to_tblTableAdapter.GetDataByTo(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "①")
        ' The one-off and repeating rule here is the same as for 利子・配当・不動産 above, but asset ① has
        ' no marking array.
        For i = 0 To fin_asset1.Rows.Count - 1
            If (fin_asset1(i).flg = 1) Then
                ' For example, with 本人 aged 40, a one-off transfer of 50 into ① in year 45 lands
                ' in kin_tmp1(5) only. A repeating one lands in every slot from 5 to 60.
                k1 = fin_asset1(i).year - s_year
                kin_tmp1(k1) = kin_tmp1(k1) + fin_asset1(i).val
            Else
                x7 = fin_asset1(i).year - s_year
                y7 = 100 - s_year
                For x8 = x7 To y7
                    kin_tmp1(x8) = kin_tmp1(x8) + fin_asset1(i).val
                Next x8
            End If
        Next

        Dim fin_asset11 As moneyDataSet.from_to_tblDataTable
        fin_asset11 = Mee.From_to_tblTableAdapter.GetDataByFrom(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "①")
        For i = 0 To fin_asset11.Rows.Count - 1
            If (fin_asset11(i).flg = 1) Then
                k1 = fin_asset11(i).year - s_year
                ' Transfers out are stored as negative numbers, so the balance loops can simply
                ' add them to the transfers in.
                kin_not_olds(k1) = kin_not_olds(k1) - fin_asset11(i).val
            Else
                x7 = fin_asset11(i).year - s_year
                y7 = 100 - s_year
                For x8 = x7 To y7
                    kin_not_olds(x8) = kin_not_olds(x8) - fin_asset11(i).val
                Next x8
            End If
        Next

        ' Transfers into ② also mark kin_ano1, besides adding their amounts to kin_tmp2.
        fin_asset2 = Mee.From_to_tblTableAdapter.GetDataByTo(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "②")
        For i = 0 To fin_asset2.Rows.Count - 1
            If (fin_asset2(i).flg = 1) Then
                k1 = fin_asset2(i).year - s_year
                ' kin_ano1 marks a slot by setting its value equal to its index, as
                ' all_inc_earn104 does. kin_ano2 to kin_ano6 mark the other transfer sets the same
                ' way.
                kin_ano1(k1) = k1
                kin_tmp2(k1) = kin_tmp2(k1) + fin_asset2(i).val
            Else
                x7 = fin_asset2(i).year - s_year
                y7 = 100 - s_year
                For x8 = x7 To y7
                    kin_tmp2(x8) = kin_tmp2(x8) + fin_asset2(i).val
                    kin_ano1(x8) = x8
                Next x8
            End If
        Next

        Dim fin_asset21 As moneyDataSet.from_to_tblDataTable
        fin_asset21 = Mee.From_to_tblTableAdapter.GetDataByFrom(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "②")
        For i = 0 To fin_asset21.Rows.Count - 1
            If (fin_asset21(i).flg = 1) Then
                k1 = fin_asset21(i).year - s_year
                kin_ano4(k1) = k1
                kin_rezult2(k1) = kin_rezult2(k1) - fin_asset21(i).val
            Else
                x7 = fin_asset21(i).year - s_year
                y7 = 100 - s_year
                For x8 = x7 To y7
                    kin_rezult2(x8) = kin_rezult2(x8) - fin_asset21(i).val
                    kin_ano4(x8) = x8
                Next x8
            End If
        Next

        fin_asset3 = Mee.From_to_tblTableAdapter.GetDataByTo(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "③")
        For i = 0 To fin_asset3.Rows.Count - 1
            If (fin_asset3(i).flg = 1) Then
                k1 = fin_asset3(i).year - s_year
                kin_ano2(k1) = k1
                kin_rezult3(k1) = kin_rezult3(k1) + fin_asset3(i).val
            Else
                x7 = fin_asset3(i).year - s_year
                y7 = 100 - s_year
                For x8 = x7 To y7
                    kin_ano2(x8) = x8
                    kin_rezult3(x8) = kin_rezult3(x8) + fin_asset3(i).val
                Next x8
            End If
        Next

        Dim fin_asset31 As moneyDataSet.from_to_tblDataTable
        fin_asset31 = Mee.From_to_tblTableAdapter.GetDataByFrom(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "③")
        For i = 0 To fin_asset31.Rows.Count - 1
            If (fin_asset31(i).flg = 1) Then
                k1 = fin_asset31(i).year - s_year
                kin_ano5(k1) = k1
                kin_rezult5(k1) = kin_rezult5(k1) - fin_asset31(i).val
            Else
                x7 = fin_asset31(i).year - s_year
                y7 = 100 - s_year
                For x8 = x7 To y7
                    kin_ano5(x8) = x8
                    kin_rezult5(x8) = kin_rezult5(x8) - fin_asset31(i).val
                Next x8
            End If
        Next

        fin_asset4 = Mee.From_to_tblTableAdapter.GetDataByTo(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "④")
        For i = 0 To fin_asset4.Rows.Count - 1
            If (fin_asset4(i).flg = 1) Then
                k1 = fin_asset4(i).year - s_year
                kin_ano3(k1) = k1
                kin_rezult4(k1) = kin_rezult4(k1) + fin_asset4(i).val
            Else
                x7 = fin_asset4(i).year - s_year
                y7 = 100 - s_year
                For x8 = x7 To y7
                    kin_ano3(x8) = x8
                    kin_rezult4(x8) = kin_rezult4(x8) + fin_asset4(i).val
                Next x8
            End If
        Next

        Dim fin_asset41 As moneyDataSet.from_to_tblDataTable
        fin_asset41 = Mee.From_to_tblTableAdapter.GetDataByFrom(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "④")
        For i = 0 To fin_asset41.Rows.Count - 1
            If (fin_asset41(i).flg = 1) Then
                k1 = fin_asset41(i).year - s_year
                kin_ano6(k1) = k1
                kin_rezult1(k1) = kin_rezult1(k1) - fin_asset41(i).val
            Else
                x7 = fin_asset41(i).year - s_year
                y7 = 100 - s_year
                For x8 = x7 To y7
                    kin_ano6(x8) = x8
                    kin_rezult1(x8) = kin_rezult1(x8) - fin_asset41(i).val
                Next x8
            End If
        Next

        '収入(生活設計)
        '<OK>

        Dim the_incomeyear(99) As Double
        ' the_incomeyear collects life-plan income and the_incomeyear1 life-plan spending per
        ' slot. Their difference per slot becomes kekka3.
        Dim the_incomeyear1(99) As Double

        Dim all_inc_earn1year As moneyDataSet.all_incomeyear_tblDataTable
        Dim all_inc_earn2year As moneyDataSet.all_incomeyear_tblDataTable

        Dim old_oth_inc11year As moneyDataSet.oth_incomeyear_tblDataTable
        Dim old_penyen_pay_upyear As moneyDataSet.oth_incomeyear_tblDataTable
        Dim old_penyen_pay_up1year As moneyDataSet.oth_incomeyear_tblDataTable

        Dim interdyear1 As moneyDataSet.re_interdyear_tblDataTable
        Dim em_tmp_inc1year As moneyDataSet.tmp_imcomeyear_tblDataTable
        Dim em_tmp_inc2year As moneyDataSet.ano_imcomeyear_tblDataTable
        Dim soc_insyear2 As moneyDataSet.soc_insyear_tblDataTable
        Dim tax_year21 As moneyDataSet.taxyear_tblDataTable
        Dim paymentyear21 As moneyDataSet.paymentyear_tblDataTable
        Dim eme_second_life21 As moneyDataSet.second_lifyear_tblDataTable


        Dim eme_house_mst11 As moneyDataSet.houseyear_tblDataTable
        Dim kyoiku_year1 As moneyDataSet.child_eduyear_tblDataTable
        Dim esitumon1 As moneyDataSet.child_maryear_tblDataTable

        Dim seikatsu_bokin21 As moneyDataSet.durable_goodsyear_tblDataTable
        Dim Minn11 As moneyDataSet.leisureyear_tblDataTable
        Dim debt_payment11 As moneyDataSet.loanyear_tblDataTable

        Dim liinsyear1 As moneyDataSet.life_insyear_tblDataTable
        Dim Eme_damage_ins_pro11 As moneyDataSet.damage_insyear_tblDataTable

        ' This life-plan block uses the tables without the eme_ prefix, apart from the scenario
        ' rows above. Their yearly difference, kekka3, is what feeds asset ①.
        all_inc_earn1year = Mee.All_incomeyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(b_date_now), CInt(term_end_d))
        For i = 0 To all_inc_earn1year.Rows.Count - 1
            k2 = all_inc_earn1year(i).year - b_date_now
            the_incomeyear(k2) += all_inc_earn1year(i).values
        Next

        all_inc_earn2year = Mee.All_incomeyear_tblTableAdapter.sum_val1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(b_date_now), CInt(term_end_d))
        ' Spouse salary from sum_val1 counts in full as life-plan income. In the scenario section,
        ' by contrast, the spouse's salary never reaches the totals.
        For i = 0 To all_inc_earn2year.Rows.Count - 1
            k2 = all_inc_earn2year(i).year - b_date_now
            the_incomeyear(k2) += all_inc_earn2year(i).values
        Next

        ' This query is called without the pension kind and person name that the scenario section
        ' passes to sum_val2.
        old_oth_inc11year = Mee.Oth_incomeyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(b_date_now), CInt(term_end_d))
        For i = 0 To old_oth_inc11year.Rows.Count - 1
            k2 = old_oth_inc11year(i).year - b_date_now
            the_incomeyear(k2) += old_oth_inc11year(i).values
        Next

        old_penyen_pay_upyear = Mee.Oth_incomeyear_tblTableAdapter.sum_val1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "企業年金", CInt(b_date_now), CInt(term_end_d))
        For i = 0 To old_penyen_pay_upyear.Rows.Count - 1
            k2 = old_penyen_pay_upyear(i).year - b_date_now
            the_incomeyear(k2) += old_penyen_pay_upyear(i).values
        Next

        old_penyen_pay_up1year = Mee.Oth_incomeyear_tblTableAdapter.sum_val1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "私的年金", CInt(b_date_now), CInt(term_end_d))
        For i = 0 To old_penyen_pay_up1year.Rows.Count - 1
            k2 = old_penyen_pay_up1year(i).year - b_date_now
            the_incomeyear(k2) += old_penyen_pay_up1year(i).values
        Next

        interdyear1 = Mee.Re_interdyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(b_date_now), CInt(term_end_d))
        For i = 0 To interdyear1.Rows.Count - 1
            k2 = interdyear1(i).year - b_date_now
            the_incomeyear(k2) += interdyear1(i).values
        Next

        For i = s_year - s_year To n - s_year
            ' The adjusted from_to amounts in all_inc_earn106 are reused here, so they count in
            ' both the scenario income and the life-plan income.
            the_incomeyear(i) = the_incomeyear(i) + all_inc_earn106(i)
        Next

        em_tmp_inc1year = Mee.Tmp_imcomeyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(b_date_now), CInt(term_end_d))
        For i = 0 To em_tmp_inc1year.Rows.Count - 1
            k2 = em_tmp_inc1year(i).year - b_date_now
            the_incomeyear(k2) += em_tmp_inc1year(i).values
        Next

        em_tmp_inc2year = Mee.Ano_imcomeyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(b_date_now), CInt(term_end_d))
        For i = 0 To em_tmp_inc2year.Rows.Count - 1
            k2 = em_tmp_inc2year(i).year - b_date_now
            the_incomeyear(k2) += em_tmp_inc2year(i).values
        Next

        '支出(生活設計)
        soc_insyear2 = Mee.Soc_insyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(b_date_now), CInt(term_end_d))
        For i = 0 To soc_insyear2.Rows.Count - 1
            k2 = soc_insyear2(i).year - b_date_now
            ' Life-plan spending uses the tables without the eme_ prefix, so none of the scenario
            ' spending in minn3 enters kekka3.
            the_incomeyear1(k2) += soc_insyear2(i).value
        Next

        tax_year21 = Mee.Taxyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(b_date_now), CInt(term_end_d))
        For i = 0 To tax_year21.Rows.Count - 1
            ' Tax rows give their year in the column named yaer.
            k2 = tax_year21(i).yaer - b_date_now
            the_incomeyear1(k2) += tax_year21(i).value
        Next

        paymentyear21 = Mee.Paymentyear_tblTableAdapter.GetDataBy(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(b_date_now), CInt(term_end_d))
        For i = 0 To paymentyear21.Rows.Count - 1
            k2 = paymentyear21(i).year - b_date_now
            the_incomeyear1(k2) += paymentyear21(i).values
        Next

        eme_second_life21 = Mee.Second_lifyear_tblTableAdapter.GetDataBy(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(b_date_now), CInt(term_end_d))
        For i = 0 To eme_second_life21.Rows.Count - 1
            k2 = eme_second_life21(i).year - b_date_now
            the_incomeyear1(k2) += eme_second_life21(i).values
        Next

        eme_house_mst11 = Mee.Houseyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(b_date_now), CInt(term_end_d))
        For i = 0 To eme_house_mst11.Rows.Count - 1
            k2 = eme_house_mst11(i).year - b_date_now
            If (eme_house_mst11(i).Isdown_paymentNull = False) Then
                ' A null down payment is left out, while loan_val and house_oth always count.
                the_incomeyear1(k2) = the_incomeyear1(k2) + eme_house_mst11(i).loan_val + eme_house_mst11(i).house_oth + eme_house_mst11(i).down_payment
            Else
                the_incomeyear1(k2) = the_incomeyear1(k2) + eme_house_mst11(i).loan_val + eme_house_mst11(i).house_oth
            End If
            ' House aid is counted as life-plan income, while the loan, other costs and down
            ' payment count as spending.
            the_incomeyear(k2) = the_incomeyear(k2) + eme_house_mst11(i).aid_val
        Next

        kyoiku_year1 = Mee.Child_eduyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(b_date_now), CInt(term_end_d))
        For i = 0 To kyoiku_year1.Rows.Count - 1
            k2 = kyoiku_year1(i).year - b_date_now
            the_incomeyear1(k2) += kyoiku_year1(i).values
        Next

        esitumon1 = Mee.Child_maryear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(b_date_now), CInt(term_end_d))
        For i = 0 To esitumon1.Rows.Count - 1
            k2 = esitumon1(i).year - b_date_now
            the_incomeyear1(k2) += esitumon1(i).values
        Next

        seikatsu_bokin21 = Mee.Durable_goodsyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(b_date_now), CInt(term_end_d))
        For i = 0 To seikatsu_bokin21.Rows.Count - 1
            k2 = seikatsu_bokin21(i).year - b_date_now
            the_incomeyear1(k2) += seikatsu_bokin21(i).values
        Next

        Minn11 = Mee.Leisureyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(b_date_now), CInt(term_end_d))
        For i = 0 To Minn11.Rows.Count - 1
            k2 = Minn11(i).year - b_date_now
            the_incomeyear1(k2) += Minn11(i).values
        Next

        debt_payment11 = Mee.Loanyear_tblTableAdapter.GetDataBy(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(b_date_now), CInt(term_end_d))
        For i = 0 To debt_payment11.Rows.Count - 1
            k2 = debt_payment11(i).year - b_date_now
            the_incomeyear1(k2) += debt_payment11(i).values
        Next

        liinsyear1 = Mee.Life_insyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(b_date_now), CInt(term_end_d))
        For i = 0 To liinsyear1.Rows.Count - 1
            k2 = liinsyear1(i).year - b_date_now
            the_incomeyear1(k2) += liinsyear1(i).values
        Next

        Eme_damage_ins_pro11 = Mee.Damage_insyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(b_date_now), CInt(term_end_d))
        For i = 0 To Eme_damage_ins_pro11.Rows.Count - 1
            k2 = Eme_damage_ins_pro11(i).year - b_date_now
            the_incomeyear1(k2) += Eme_damage_ins_pro11(i).values
        Next


        '収入・支出の累計
        Dim kekka1(99) As Double
        Dim kekka2(99) As Double

        ' These are suffix sums, read backwards from the last year. At index k, each holds the
        ' total from k to the end. Each step reads slot k+1, which was filled one step earlier, so
        ' the year span must stay within 98 slots.
        For yr As Double = b_date_now To term_end_d
            k1 = term_end_d - yr
            k2 = yr - b_date_now
            ' kekka1 is the remaining scenario income from each slot to the last year. It is built
            ' from all_inc_earn101 before the pension swap below.
            kekka1(k1) = kekka1(k1 + 1) + all_inc_earn101(k1)
            ' The nursing lump sum and the c2 disability amount taken off at index k come from
            ' index k+1, not from k.
            kekka2(k1) = kekka2(k1 + 1) + minn3(k1) - nursing_money(k1 + 1) - disability_yearmoney(k1 + 1)
        Next

        ' This pass runs after the suffix sums are complete, so each slot's adjustment changes
        ' only that slot and is not carried into the totals of earlier slots.
        For yr As Double = b_date_now To term_end_d
            k2 = yr - b_date_now
            ' For example, a remaining spouse pension of 500 and a disa_money of 300 in the same
            ' slot lower kekka1 there by 200.
            If haigu_limit >= yr Then
                ' While the spouse is at or under the 64 limit, the remaining spouse pension total
                ' is swapped for the remaining disability total. After the limit, disa_money is 0,
                ' so nothing is added.
                kekka1(k2) = kekka1(k2) + disa_money(k2) - haigu_nenkin_sum(k2)
            Else
                kekka1(k2) = kekka1(k2) + disa_money(k2)
            End If
        Next

        ' A house's remaining loan total counts only from the year its schedule length is reached.
        ' Its other remaining costs always count. From year 1 to the end of the schedule,
        ' ele(h).property_tax is taken off. The h index must stay within the rows of ele.
        For yr As Double = b_date_now To term_end_d
            ' The house totals are added after the suffix sum of minn3 is complete. houseyear and
            ' houseyear1 therefore enter kekka2 as remainders that are already summed, and they
            ' are not summed again.
            k1 = term_end_d - yr
            k2 = yr - b_date_now
            For h = 0 To nowhousenum
                If housesum(h) <= k2 Then
                    kekka2(k2) = kekka2(k2) + houseyear(h, k2)
                End If
                If k2 = 0 Then
                    ' In slot 0, the remaining other costs count in full, because property tax is
                    ' only taken off from slot 1 on.
                    kekka2(k2) = kekka2(k2) + houseyear1(h, k2)
                Else
                    If housesum(h) > k2 Then
                        If (ele(h).Isproperty_taxNull = False) Then
                            ' For example, with housesum 10, houseyear1(h, 4) of 300 and
                            ' property_tax 5, slot 4 adds 295 and no loan total. Slot 10 adds both
                            ' remaining totals and then loses 5 in the second loop.
                            kekka2(k2) = kekka2(k2) + houseyear1(h, k2) - ele(h).property_tax
                        Else
                            kekka2(k2) = kekka2(k2) + houseyear1(h, k2)
                        End If
                    Else
                        kekka2(k2) = kekka2(k2) + houseyear1(h, k2)
                    End If
                End If
            Next
            ' Property tax is taken off once more in the year equal to each house's schedule
            ' length.
            If ele.Rows.Count > 0 Then
                For h = 0 To nowhousenum
                    If housesum(h) = k2 Then
                        If (ele(h).Isproperty_taxNull = False) Then
                            kekka2(k2) = kekka2(k2) - ele(h).property_tax
                        End If
                    End If
                Next
            End If
        Next

        Dim kekka3() As Double = Array.CreateInstance(GetType(Double), 100)
        Dim balance As Double
        For yr As Double = b_date_now To term_end_d
            k1 = yr - b_date_now + 6
            k2 = yr - b_date_now
            ' For example, life-plan income of 600 and spending of 450 give kekka3 of 150 for that
            ' slot, which enters asset ① in the following year.
            balance = the_incomeyear(k2) - the_incomeyear1(k2)
            kekka3(k2) = balance
        Next

        '金融資産
        If (increase_bu_dep1.Rows.Count > 0) Then
            ' The rate in row 51, column 5, is also the divisor in the shortfall loop at the end
            ' of the method.
            xlSheet.Cells(51, 5) = increase_bu_dep1(0).dis_deposi_up_per1 / 100
        End If
        If (increase_bu_dep1.Rows.Count > 0) Then
            xlSheet.Cells(53, 5) = increase_bu_dep1(0).deposi_up_per1 / 100
        End If

        Dim k3 As Integer
        Dim fin_up As Double
        ' sum_val may return Nothing. Comparing Nothing with > 0 gives Nothing, which If treats as
        ' False, so a missing total starts the balance at 0.
        Dim fin_start1 As Integer?
        fin_start1 = Mee.Fin_asset_tbl1TableAdapter.sum_val(CInt(Mee.plan_sel_family_no.Text), CInt(Mee.sel_fami_pat_no.Text), "①")
        If fin_start1 > 0 Then
            old_fin1(0) = fin_start1
            ' old_fin1 is the balance before the year's transfers and old_fins1 the balance after
            ' them. Growth in the next year is always applied to old_fins1, and row 53 shows that
            ' figure.
            old_fins1(0) = fin_start1 + kin_tmp1(0) + kin_not_olds(0)
            xlSheet.Cells(53, 6) = old_fin1(0) + kin_tmp1(0) + kin_not_olds(0)
        Else
            old_fin1(0) = 0
            old_fins1(0) = 0 + kin_tmp1(0) + kin_not_olds(0)
            xlSheet.Cells(53, 6) = old_fin1(0) + kin_tmp1(0) + kin_not_olds(0)
        End If

        ' Asset ① rolls forward each year. The previous closing balance grows by deposi_up_per1,
        ' the previous year's life-plan balance kekka3 is added, and then this year's transfers.
        ' For example, a closing balance of 1000 at 1% with a balance of 50 gives 1060 before
        ' transfers. kekka3(0) first enters in year 1.
        For yr As Double = b_date_now + 1 To term_end_d
            k1 = yr - b_date_now
            k2 = k1 - 1
            k3 = k1 + 6
            ' increase_budget_dep_tbl row 0 is read here with no row check, so the plan needs that
            ' row.
            fin_up = old_fins1(k2) * (1 + increase_bu_dep1(0).deposi_up_per1 / 100)
            old_fin1(k1) = fin_up + kekka3(k2)
            old_fins1(k1) = old_fin1(k1) + kin_tmp1(k1) + kin_not_olds(k1)
            xlSheet.Cells(53, k3) = old_fin1(k1) + kin_tmp1(k1) + kin_not_olds(k1)
        Next

        ' deposi_up_per2 is both shown in row 54 and used to compound asset ② in the loop below.
        If (increase_bu_dep1.Rows.Count > 0) Then
            xlSheet.Cells(54, 5) = increase_bu_dep1(0).deposi_up_per2 / 100
        End If

        Dim fin_year2 As moneyDataSet.fin_assetyear_tblDataTable
        fin_year2 = Mee.Fin_assetyear_tblTableAdapter.sum_val(CInt(Mee.plan_sel_family_no.Text), CInt(Mee.sel_fami_pat_no.Text), 2, CInt(b_date_now), CInt(term_end_d), 1)

        For i = s_year - s_year To n - s_year
            If kin_ano1(i) = i Then
                For j = i To n - s_year
                    If j = i Then
                        old_result_fin2(j) = kin_tmp2(i)
                    Else
                        old_result_fin2(j) = old_result_fin2(j - 1) * (1 + increase_bu_dep1(0).deposi_up_per2 / 100)
                    End If
                    old_fint2(j) = old_fint2(j) + old_result_fin2(j)
                Next
            End If
        Next

        For i = s_year - s_year To n - s_year
            If kin_ano4(i) = i Then
                For j = i To n - s_year
                    old_result_fin4(j) = kin_rezult2(i)
                    old_fint4(j) = old_fint4(j) + old_result_fin4(j)
                Next
            End If
        Next

        Dim fin_start2 As Integer?
        fin_start2 = Mee.Fin_asset_tbl1TableAdapter.sum_val(CInt(Mee.plan_sel_family_no.Text), CInt(Mee.sel_fami_pat_no.Text), "②")
        ' Asset ② starts the same way as asset ①, from the stored starting balance plus its slot-0
        ' transfers in kin_tmp2 and out kin_rezult2.
        If fin_start2 > 0 Then
            old_fin2(0) = fin_start2
            old_fins2(0) = fin_start2 + kin_tmp2(0) + kin_rezult2(0)
            xlSheet.Cells(54, 6) = old_fin2(0) + kin_tmp2(0) + kin_rezult2(0)
        Else
            old_fin2(0) = 0
            old_fins2(0) = 0 + kin_tmp2(0) + kin_rezult2(0)
            xlSheet.Cells(54, 6) = old_fin2(0) + kin_tmp2(0) + kin_rezult2(0)
        End If

        ' Asset ② compounds at deposi_up_per2 and adds its transfers. Rounding is for the sheet
        ' only, and the arrays keep the unrounded value.
        For yr As Double = b_date_now + 1 To term_end_d
            k1 = yr - b_date_now
            k2 = k1 - 1
            k3 = k1 + 6
            fin_up = old_fins2(k2) * (1 + increase_bu_dep1(0).deposi_up_per2 / 100)
            ' Asset ② takes no life-plan balance. For example, 1000 at 1% with a transfer in of
            ' 200 and a transfer out of 50 gives 1010 + 200 - 50 = 1160.
            old_fin2(k1) = fin_up + kin_tmp2(k1) + kin_rezult2(k1)
            old_fins2(k1) = old_fin2(k1)
            xlSheet.Cells(54, k3) = Math.Round(old_fin2(k1), 0, MidpointRounding.AwayFromZero)
        Next

        If (increase_bu_dep1.Rows.Count > 0) Then
            xlSheet.Cells(55, 5) = increase_bu_dep1(0).deposi_up_per3 / 100
        End If

        Dim fin_year3 As moneyDataSet.fin_assetyear_tblDataTable
        fin_year3 = Mee.Fin_assetyear_tblTableAdapter.sum_val(CInt(Mee.plan_sel_family_no.Text), CInt(Mee.sel_fami_pat_no.Text), 3, CInt(b_date_now), CInt(term_end_d), 1)

        For i = s_year - s_year To n - s_year
            If kin_ano2(i) = i Then
                For j = i To n - s_year
                    If j = i Then
                        old_result_fin3(j) = kin_rezult3(i)
                        old_fin_tax4(j) = 0
                    Else
                        old_result_fin3(j) = kin_rezult3(i)
                        old_fin_tax4(j) = kin_rezult3(i) * (increase_bu_dep1(0).deposi_up_per3 / 100)
                    End If
                    old_fint3(j) = old_fint3(j) + old_result_fin3(j)
                    old_fin_tax3(j) = old_fin_tax3(j) + old_fin_tax4(j)
                Next
            End If
        Next

        For i = s_year - s_year To n - s_year
            If kin_ano5(i) = i Then
                For j = i To n - s_year
                    old_result_fin5(j) = kin_rezult5(i)
                    old_fint5(j) = old_fint5(j) + old_result_fin5(j)
                Next
            End If
            If kin_ano6(i) = i Then
                For j = i To n - s_year
                    old_result_fin6(j) = kin_rezult1(i)
                    old_fint6(j) = old_result_fin6(j)
                Next
            End If
        Next

        Dim fin_start3 As Integer?
        fin_start3 = Mee.Fin_asset_tbl1TableAdapter.sum_val(CInt(Mee.plan_sel_family_no.Text), CInt(Mee.sel_fami_pat_no.Text), "③")
        If fin_start3 > 0 Then
            old_fin3(0) = fin_start3
            ' Asset ③ starts the same way as ①, with its slot-0 transfers in kin_rezult3 and out
            ' kin_rezult5.
            old_fins3(0) = fin_start3 + kin_rezult3(0) + kin_rezult5(0)
            old_fin_tax1(0) = 0
            old_fin_tax2(0) = 0
            xlSheet.Cells(55, 6) = old_fin3(0) + kin_rezult3(0) + kin_rezult5(0)
            xlSheet.Cells(56, 6) = 0
        Else
            old_fin3(0) = 0
            old_fins3(0) = 0 + kin_rezult3(0) + kin_rezult5(0)
            old_fin_tax1(0) = 0
            old_fin_tax2(0) = 0
            xlSheet.Cells(55, 6) = old_fin3(0) + kin_rezult3(0) + kin_rezult5(0)
            xlSheet.Cells(56, 6) = 0
        End If

        Dim risoku As Double
        Dim risoku_sum() As Double = Array.CreateInstance(GetType(Double), 100)
        ' risoku starts with asset ④'s slot-0 transfers only. No interest is added for the base
        ' year.
        risoku = kin_rezult4(0) + kin_rezult1(0)
        risoku_sum(0) = risoku
        ' Cell F56 ends with this rounded value, not the 0 written in the branch above.
        xlSheet.Cells(56, 6) = Math.Round(risoku_sum(0), 0, MidpointRounding.AwayFromZero)
        Dim fin_prev As Double
        Dim fin_rate As Double
        ' Asset ③ is not compounded. Its balance only moves by transfers. The yearly interest is
        ' worked out on the previous balance and kept apart in risoku. For example, a balance of
        ' 500 at 2% adds 10 to risoku each year while the balance stays 500.
        For yr As Double = b_date_now + 1 To term_end_d
            k1 = yr - b_date_now
            k2 = k1 - 1
            k3 = k1 + 6
            fin_prev = old_fins3(k2)
            fin_rate = old_fins3(k2) * (increase_bu_dep1(0).deposi_up_per3 / 100)
            ' Only transfers change asset ③. kin_rezult3 holds those in, and kin_rezult5 holds
            ' those out as negative values.
            old_fin3(k1) = fin_prev + kin_rezult3(k1) + kin_rezult5(k1)
            old_fin_tax1(k1) = fin_rate
            old_fins3(k1) = old_fin3(k1)
            old_fin_tax2(k1) = old_fin_tax1(k1)
            xlSheet.Cells(55, k3) = Math.Round(old_fin3(k1), 0, MidpointRounding.AwayFromZero)
            ' risoku is never reset, so row 56 shows a running total of interest plus the asset ④
            ' transfers in and out.
            risoku = risoku + fin_rate + kin_rezult4(k1) + kin_rezult1(k1)
            risoku_sum(k1) = risoku
            xlSheet.Cells(56, k3) = Math.Round(risoku_sum(k1), 0, MidpointRounding.AwayFromZero)
        Next

        '結果
        Dim cash_flow As Double
        Dim sum_diff As Double
        ' Each slot from the base year to term_end_d writes rows 24, 38, 39, 41, 59 and 60 in the
        ' same column.
        For yr As Double = b_date_now To term_end_d
            k1 = yr - b_date_now + 6
            k2 = yr - b_date_now
            ' Row 41 is the single-year scenario cash flow. Rows 24, 38 and 39 are totals over the
            ' remaining years.
            cash_flow = all_inc_earn101(k2) - minn3(k2) - house_sum(k2)
            ' sum_diff is the remaining scenario income less the remaining spending, from this
            ' slot to the end. It is shown in row 39.
            sum_diff = kekka1(k2) - kekka2(k2)
            xlSheet.Cells(24, k1) = kekka1(k2)
            xlSheet.Cells(38, k1) = kekka2(k2)
            xlSheet.Cells(39, k1) = sum_diff
            xlSheet.Cells(41, k1) = cash_flow
            ' Row 59 adds the closing balances of assets ①–③ and the interest total to the
            ' remaining income-minus-expense difference.
            xlSheet.Cells(59, k1) = sum_diff + (old_fins3(k2) + risoku_sum(k2) + old_fins2(k2) + old_fins1(k2))
            ' Row 60 shows the remaining spending total with its sign flipped.
            xlSheet.Cells(60, k1) = kekka2(k2) * -1
        Next

        ' Where the remaining income total falls short, the shortfall is spread over the years
        ' left up to and including age 100, then divided by the rate. For example, a shortfall of
        ' 600 at age 40 and 2% gives 600 / 61 / 0.02 ≈ 491.8. A rate of zero shows "*", and no
        ' shortfall shows "-".
        For i = age13 - age13 To 100 - age13

            ' Column k1 = i + 6 matches the year headers because slot i in the kekka arrays counts
            ' years from the base year.
            k1 = i + 6
            Dim shortfall As Double = kekka1(i) - kekka2(i)
            ' age_now is age13 plus the slot, which treats age13 as 本人's age in the base year.
            Dim age_now As Integer = age13 + i
            If (age_now <= 100 And shortfall < 0) Then
                If (shortfall = 0) Then
                    xlSheet.Cells(51, k1) = 0
                Else
                    ' Row 0 of increase_budget_dep_tbl is read here with no row check, so a plan
                    ' with any shortfall year needs that row.
                    If (increase_bu_dep1(0).dis_deposi_up_per1 = 0) Then
                        xlSheet.Cells(51, k1) = "*"
                    Else
                        xlSheet.Cells(51, k1) = (shortfall * -1) / (101 - age_now) / (increase_bu_dep1(0).dis_deposi_up_per1 / 100)
                    End If
                End If
            Else
                ' Years with no shortfall, including those where income exactly meets spending,
                ' show "-".
                xlSheet.Cells(51, k1) = "-"
            End If
        Next

    End Sub


End Class
