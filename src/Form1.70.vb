' Recalculates the university-cost part of one child's education-fund record whenever the
' college-amount textbox passes validation. The handler first saves the edit. It then reads the
' record, the plan's base date, the education growth rate and the child's family entry, and looks
' up the university master row by a key built from the college kind. The entered total is split
' into a first-year amount and a later-year amount, then placed into up to six university years,
' each as a plain value and as a value grown by the yearly rate. The values are written back, the
' record set is reread for totals, and the totals are shown, saved and handed to cals.
Imports System.Data.SqlServerCe
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clause below can bind its Validated event; its text is
    ''' the total university cost that gets spread over the years.
    ''' </summary>
    Friend WithEvents subeme_chi_edu_college_school_val4 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Every lookup below is indexed with (0), so each one assumes at least one row is returned.
    ''' Text that does not parse leaves college_val at 0, which makes every yearly amount 0.
    ''' </summary>
    Private Sub subeme_chi_edu_college_school_val4_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_college_school_val4.Validated
        ' EndEdit commits the pending edit into the bound row, and UpdateAll writes it to the
        ' database. This must come first because the GetData calls below query the database, not
        ' the in-memory row.
        Eme_chi_edu_tbl2_4BindingSource.EndEdit()
        TableAdapterManager.UpdateAll(MoneyDataSet)

        Dim eme_chi_edu_adp1 As moneyDataSet.eme_chi_edu_tbl2_4DataTable
        eme_chi_edu_adp1 = Eme_chi_edu_tbl2_4TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)


        Dim fam_pat_adp3 As moneyDataSet.fam_pat_tblDataTable
        fam_pat_adp3 = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim base_date() As String
        ' base_date is a slash-separated year/month/day string. Its parts are later compared with
        ' numbers through implicit conversion, so the age calculation depends on this order of
        ' parts.
        base_date = Split(fam_pat_adp3(0).base_date, "/")

        '教育費上昇率を計算する
        Dim incr_bg_pay_adp As moneyDataSet.increase_budget_pay_tblDataTable
        incr_bg_pay_adp = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim edu_up_ratio As Decimal
        ' education_up_per is a percentage. Every grown amount below is base × (1 + edu_up_ratio /
        ' 100) ^ i; for example, a rate of 2 with i = 3 gives a factor of about 1.0612.
        edu_up_ratio = incr_bg_pay_adp(0).education_up_per

        '家族構成
        Dim fam_st_staff_adp As moneyDataSet.fam_stru_tblDataTable
        ' Picks the family member this record points at through child_edu_fs_no; only its birthday
        ' is used, to find how many years remain before university.
        fam_st_staff_adp = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_adp1(0).child_edu_fs_no)

        Dim first_year1, next_year1, all_money1 As Double
        Dim college_val As Double
        Double.TryParse(subeme_chi_edu_college_school_val4.Text, college_val)
        Dim ss As String
        ' Builds the edu_mst key: "大学" plus the college kind, with the study field added only for
        ' "私立" when that field is non-empty. Otherwise the plain key is used, as for "国立".
        If eme_chi_edu_adp1(0).collenge_mno = "国立" Then
            ss = "大学" + eme_chi_edu_adp1(0).collenge_mno
        Else
            If eme_chi_edu_adp1(0).collenge_mno = "私立" And eme_chi_edu_adp1(0).study_mno <> "" Then
                ss = "大学" + eme_chi_edu_adp1(0).collenge_mno + eme_chi_edu_adp1(0).study_mno
            Else
                ss = "大学" + eme_chi_edu_adp1(0).collenge_mno
            End If
        End If

        Dim edu_real_adp As moneyDataSet.edu_mstDataTable
        edu_real_adp = Edu_mstTableAdapter.GetData(ss)
        Dim ad_sch1, ad_sch2, ad_sch3, h_sch1, h_sch2, h_sch3, m_sch1, m_sch2, m_sch3, l_sch1, l_sch2, l_sch3 As Double
        Dim i As Double
        Dim data_eme_chi_edu_adp3 As moneyDataSet.eme_chi_edu_tblDataTable

        ' When no master row matches the key, nothing is recalculated, saved or shown.
        If edu_real_adp.Rows.Count > 0 Then
            ' "社会人" keeps both amounts at 0, so all twelve stored year values come out as 0.
            If eme_chi_edu_adp1(0).collenge_mno = "社会人" Then
                first_year1 = 0
                next_year1 = 0
            Else

                If eme_chi_edu_adp1(0).sch_status_mno = "大学" Then
                    ' A student already past year 1 spreads the entered total evenly over the
                    ' years left. For example, school_age 4 and grade 3 leave 2 years, so 500
                    ' gives 250 each. A grade above school_age leaves both amounts at 0.
                    If eme_chi_edu_adp1(0).sch_status_grade <> 1 Then

                        If edu_real_adp(0).school_age >= eme_chi_edu_adp1(0).sch_status_grade Then
                            first_year1 = Math.Ceiling(college_val / (edu_real_adp(0).school_age - eme_chi_edu_adp1(0).sch_status_grade + 1))

                            next_year1 = first_year1
                        End If

                    Else
                        If eme_chi_edu_adp1(0).area_mno = "仕送り" Then
                            ' With an allowance, each year's weight includes send_money. Example:
                            ' first 100, next 80, send 20, age 4 gives all_money1 = 120 + 100 × 3
                            ' = 420. A total of 500 then splits into ceil(142.86) = 143 and
                            ' ceil(119.05) = 120. Ceiling rounding can make the years add up to
                            ' slightly more than the total (503 here).
                            all_money1 = edu_real_adp(0).first_year_money + edu_real_adp(0).send_money + (edu_real_adp(0).next_year_money + edu_real_adp(0).send_money) * (edu_real_adp(0).school_age - 1)
                            first_year1 = Math.Ceiling(college_val * (edu_real_adp(0).first_year_money + edu_real_adp(0).send_money) / all_money1)
                            next_year1 = Math.Ceiling(college_val * (edu_real_adp(0).next_year_money + edu_real_adp(0).send_money) / all_money1)
                        Else
                            ' Same proportional split without the allowance. The arithmetic is in
                            ' Double, so a zero all_money1 yields NaN or Infinity instead of
                            ' throwing.
                            all_money1 = edu_real_adp(0).first_year_money + edu_real_adp(0).next_year_money * (edu_real_adp(0).school_age - 1)
                            first_year1 = Math.Ceiling(college_val * edu_real_adp(0).first_year_money / all_money1)
                            next_year1 = Math.Ceiling(college_val * edu_real_adp(0).next_year_money / all_money1)
                        End If

                    End If
                Else
                    ' Students not yet in university get the same proportional split as university
                    ' grade 1.
                    If eme_chi_edu_adp1(0).area_mno = "仕送り" Then
                        all_money1 = edu_real_adp(0).first_year_money + edu_real_adp(0).send_money + (edu_real_adp(0).next_year_money + edu_real_adp(0).send_money) * (edu_real_adp(0).school_age - 1)
                        first_year1 = Math.Ceiling(college_val * (edu_real_adp(0).first_year_money + edu_real_adp(0).send_money) / all_money1)
                        next_year1 = Math.Ceiling(college_val * (edu_real_adp(0).next_year_money + edu_real_adp(0).send_money) / all_money1)
                    Else
                        all_money1 = edu_real_adp(0).first_year_money + edu_real_adp(0).next_year_money * (edu_real_adp(0).school_age - 1)
                        first_year1 = Math.Ceiling(college_val * edu_real_adp(0).first_year_money / all_money1)
                        next_year1 = Math.Ceiling(college_val * edu_real_adp(0).next_year_money / all_money1)
                    End If
                End If
            End If
            ' i counts years from the current one. ad_sch1..3 and h_sch1..3 hold plain amounts for
            ' years 1–3 and 4–6, while m_sch and l_sch hold the matching grown amounts. Slots that
            ' are never assigned stay at Double's default of 0.
            i = 0

            ' Grade 6 has only year 6 left, so only h_sch3 and l_sch3 receive the cost, at i = 0
            ' (no growth), and only for courses of at least 6 years.
            If eme_chi_edu_adp1(0).sch_status_grade = 6 Then
                ad_sch1 = 0
                m_sch1 = 0
                ad_sch2 = 0
                m_sch2 = 0
                If edu_real_adp(0).school_age >= 3 Then

                    ad_sch3 = 0
                    m_sch3 = 0
                End If
                If edu_real_adp(0).school_age >= 4 Then

                    h_sch1 = 0
                    l_sch1 = 0
                End If
                If edu_real_adp(0).school_age >= 6 Then
                    h_sch2 = 0
                    l_sch2 = 0
                    i = i

                    h_sch3 = next_year1

                    l_sch3 = CDbl(1 + edu_up_ratio / 100) ^ i * next_year1
                End If

            End If
            ' Grade 5 puts years 5 and 6 at i = 0 and i = 1; earlier years are zeroed.
            If eme_chi_edu_adp1(0).sch_status_grade = 5 Then
                ad_sch1 = 0
                m_sch1 = 0
                ad_sch2 = 0
                m_sch2 = 0
                If edu_real_adp(0).school_age >= 3 Then

                    ad_sch3 = 0
                    m_sch3 = 0
                End If

                If edu_real_adp(0).school_age >= 4 Then


                    h_sch1 = 0
                    l_sch1 = 0

                End If

                If edu_real_adp(0).school_age >= 6 Then
                    i = i
                    h_sch2 = next_year1

                    l_sch2 = CDbl(1 + edu_up_ratio / 100) ^ i * next_year1
                    i = i + 1
                    h_sch3 = next_year1
                    l_sch3 = CDbl(1 + edu_up_ratio / 100) ^ i * next_year1

                End If

            End If

            ' Grade 4 puts year 4 at i = 0. Years 5 and 6 follow at i = 1 and 2, but they are set
            ' together only when school_age is at least 6, so a 5-year course gets nothing for
            ' year 5.
            If eme_chi_edu_adp1(0).sch_status_grade = 4 Then
                ad_sch1 = 0
                m_sch1 = 0
                ad_sch2 = 0
                m_sch2 = 0

                If edu_real_adp(0).school_age >= 3 Then

                    ad_sch3 = 0
                    m_sch3 = 0
                End If

                If edu_real_adp(0).school_age >= 4 Then
                    i = i
                    h_sch1 = next_year1
                    l_sch1 = CDbl(1 + edu_up_ratio / 100) ^ i * next_year1


                End If


                If edu_real_adp(0).school_age >= 6 Then
                    i = i + 1

                    h_sch2 = next_year1

                    l_sch2 = CDbl(1 + edu_up_ratio / 100) ^ i * next_year1

                    i = i + 1

                    h_sch3 = next_year1

                    l_sch3 = CDbl(1 + edu_up_ratio / 100) ^ i * next_year1


                End If


            End If

            ' Grade 3 starts at year 3 with i = 0; each later year that the course length allows
            ' adds 1 to i.
            If eme_chi_edu_adp1(0).sch_status_grade = 3 Then
                ad_sch1 = 0
                m_sch1 = 0
                ad_sch2 = 0
                m_sch2 = 0

                If edu_real_adp(0).school_age >= 3 Then
                    i = i

                    ad_sch3 = next_year1

                    m_sch3 = CDbl(1 + edu_up_ratio / 100) ^ i * next_year1

                End If
                If edu_real_adp(0).school_age >= 4 Then
                    i = i + 1
                    h_sch1 = next_year1
                    l_sch1 = CDbl(1 + edu_up_ratio / 100) ^ i * next_year1
                End If

                If edu_real_adp(0).school_age >= 6 Then
                    i = i + 1
                    h_sch2 = next_year1

                    l_sch2 = CDbl(1 + edu_up_ratio / 100) ^ i * next_year1

                    i = i + 1
                    h_sch3 = next_year1
                    l_sch3 = CDbl(1 + edu_up_ratio / 100) ^ i * next_year1
                End If

            End If

            ' Grade 2 sets year 2 unconditionally at i = 0 and zeroes year 1.
            If eme_chi_edu_adp1(0).sch_status_grade = 2 Then
                ad_sch1 = 0
                m_sch1 = 0
                i = i
                ad_sch2 = next_year1

                m_sch2 = CDbl(1 + edu_up_ratio / 100) ^ i * next_year1

                If edu_real_adp(0).school_age >= 3 Then
                    i = i + 1
                    ad_sch3 = next_year1
                    m_sch3 = CDbl(1 + edu_up_ratio / 100) ^ i * next_year1
                End If

                If edu_real_adp(0).school_age >= 4 Then
                    i = i + 1
                    h_sch1 = next_year1
                    l_sch1 = CDbl(1 + edu_up_ratio / 100) ^ i * next_year1
                End If

                If edu_real_adp(0).school_age >= 6 Then
                    i = i + 1
                    h_sch2 = next_year1

                    l_sch2 = CDbl(1 + edu_up_ratio / 100) ^ i * next_year1

                    i = i + 1
                    h_sch3 = next_year1
                    l_sch3 = CDbl(1 + edu_up_ratio / 100) ^ i * next_year1
                End If
            End If


            ' Grade 1 is the only university grade that uses first_year1 for year 1. With first
            ' 148, next 118 and a rate of 2, m_sch1 = 148 and m_sch2 = 1.02 × 118 = 120.36.
            If eme_chi_edu_adp1(0).sch_status_grade = 1 Then
                i = i

                ad_sch1 = first_year1
                m_sch1 = CDbl(1 + edu_up_ratio / 100) ^ i * first_year1
                i = i + 1
                ad_sch2 = next_year1
                m_sch2 = CDbl(1 + edu_up_ratio / 100) ^ i * next_year1


                If edu_real_adp(0).school_age >= 3 Then

                    i = i + 1
                    ad_sch3 = next_year1
                    m_sch3 = CDbl(1 + edu_up_ratio / 100) ^ i * next_year1
                End If

                If edu_real_adp(0).school_age >= 4 Then

                    i = i + 1
                    h_sch1 = next_year1
                    l_sch1 = CDbl(1 + edu_up_ratio / 100) ^ i * next_year1
                End If
                If edu_real_adp(0).school_age >= 6 Then
                    i = i + 1
                    h_sch2 = next_year1

                    l_sch2 = CDbl(1 + edu_up_ratio / 100) ^ i * next_year1

                    i = i + 1
                    h_sch3 = next_year1
                    l_sch3 = CDbl(1 + edu_up_ratio / 100) ^ i * next_year1
                End If

            End If

            ' For a child not yet in university, this block runs after the grade blocks and
            ' overwrites whatever they set. It uses the same layout, but i starts at the number of
            ' years left before university entry.
            If eme_chi_edu_adp1(0).sch_status_mno = "" Or eme_chi_edu_adp1(0).sch_status_mno = "幼稚園" Or eme_chi_edu_adp1(0).sch_status_mno = "小学校" Or eme_chi_edu_adp1(0).sch_status_mno = "中学校" Or eme_chi_edu_adp1(0).sch_status_mno = "高校" Then
                Dim diff_years As Double
                Dim birthday_Str As String
                ' When the birthday is null, diff_years stays 0 before the base-date adjustment,
                ' so the starting offset becomes 19 or 20.
                If fam_st_staff_adp(0).Isfam_birthdayNull = False Then
                    birthday_Str = fam_st_staff_adp(0).fam_birthday
                    Dim st() As String
                    st = Split(birthday_Str, "/")
                    ' Counts school years between birth and the base date. A birth on or before 1
                    ' April counts one year more, and a base date on or before 1 April counts one
                    ' year less.
                    diff_years = base_date(0) - st(0)
                    If (st(1) = 4 And st(2) = 1) Or st(1) < 4 Then
                        diff_years = diff_years + 1
                    End If
                End If

                If (base_date(1) = 4 And base_date(2) = 1) Or base_date(1) < 4 Then
                    diff_years = diff_years - 1
                End If

                Dim sundan_val As Integer
                ' 19 minus that count gives the years until university year 1. A count of 14 gives
                ' i = 5, so year 1 is grown by (1 + rate/100)^5 and each later year by one more
                ' power.
                sundan_val = 19 - diff_years
                i = sundan_val
                ad_sch1 = first_year1
                m_sch1 = CDbl(1 + edu_up_ratio / 100) ^ i * first_year1
                i = i + 1
                ad_sch2 = next_year1
                m_sch2 = CDbl(1 + edu_up_ratio / 100) ^ i * next_year1

                If edu_real_adp(0).school_age >= 3 Then
                    i = i + 1
                    ad_sch3 = next_year1

                    m_sch3 = CDbl(1 + edu_up_ratio / 100) ^ i * next_year1
                End If
                If edu_real_adp(0).school_age >= 4 Then
                    i = i + 1
                    h_sch1 = next_year1
                    l_sch1 = CDbl(1 + edu_up_ratio / 100) ^ i * next_year1
                End If

                If edu_real_adp(0).school_age >= 6 Then
                    i = i + 1
                    h_sch2 = next_year1

                    l_sch2 = CDbl(1 + edu_up_ratio / 100) ^ i * next_year1

                    i = i + 1
                    h_sch3 = next_year1
                    l_sch3 = CDbl(1 + edu_up_ratio / 100) ^ i * next_year1
                End If

            End If

            '年度合計金額を再計算する
            Eme_chi_edu_tblTableAdapter.uni_val_up(ad_sch1, ad_sch2, ad_sch3, h_sch1, h_sch2, h_sch3,
                                                m_sch1, m_sch2, m_sch3, l_sch1, l_sch2, l_sch3,
                                                plan_sel_family_no.Text, sel_fami_pat_no.Text,
                                                eme_chi_edu_adp1(0).emergency_pat_no, eme_chi_edu_adp1(0).child_edu_no)

            ' The twelve values are already stored for this record; this rereads the family and
            ' pattern rows, filtered by the constants 4 and 2, so the totals include them.
            data_eme_chi_edu_adp3 = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 4, 2)

            Dim sum As Double
            Dim u_sum As Double
            If data_eme_chi_edu_adp3.Rows.Count > 0 Then
                ' Each pass replaces sum and u_sum, so with several rows the values kept are those
                ' of the last row read. With no rows, both stay 0.
                For j As Integer = 0 To data_eme_chi_edu_adp3.Rows.Count - 1
                    ' sum adds the five plain per-school totals. u_sum adds the 24 grown per-year
                    ' fields and rounds to a whole number, half away from zero (2.5 becomes 3).
                    sum = data_eme_chi_edu_adp3(j).kind_school_val +
                            data_eme_chi_edu_adp3(j).ele_school_val +
                            data_eme_chi_edu_adp3(j).mid_school_val +
                            data_eme_chi_edu_adp3(j).high_school_val +
                            data_eme_chi_edu_adp3(j).univ_school_val

                    u_sum = Math.Round(data_eme_chi_edu_adp3(j).kind1_upval + data_eme_chi_edu_adp3(j).kind2_upval +
                                       data_eme_chi_edu_adp3(j).kind3_upval + data_eme_chi_edu_adp3(j).kind4_upval +
                                       data_eme_chi_edu_adp3(j).kind5_upval + data_eme_chi_edu_adp3(j).kind6_upval +
                                       data_eme_chi_edu_adp3(j).ele1_upval + data_eme_chi_edu_adp3(j).ele2_upval +
                                       data_eme_chi_edu_adp3(j).ele3_upval + data_eme_chi_edu_adp3(j).ele4_upval +
                                       data_eme_chi_edu_adp3(j).ele5_upval + data_eme_chi_edu_adp3(j).ele6_upval +
                                       data_eme_chi_edu_adp3(j).mid1_upval + data_eme_chi_edu_adp3(j).mid2_upval +
                                       data_eme_chi_edu_adp3(j).mid3_upval +
                                       data_eme_chi_edu_adp3(j).high1_upval + data_eme_chi_edu_adp3(j).high2_upval +
                                       data_eme_chi_edu_adp3(j).high3_upval +
                                       data_eme_chi_edu_adp3(j).uni1_upval + data_eme_chi_edu_adp3(j).uni2_upval +
                                       data_eme_chi_edu_adp3(j).uni3_upval + data_eme_chi_edu_adp3(j).uni4_upval +
                                       data_eme_chi_edu_adp3(j).uni5_upval + data_eme_chi_edu_adp3(j).uni6_upval, 0, MidpointRounding.AwayFromZero)

                Next
            End If

            ' The labels show the totals through implicit Double-to-String conversion.
            subeme_chi_edu_all_val_label4.Text = sum
            subeme_chi_edu_all_upval_label4.Text = u_sum
            '積小計を再計算する
            Eme_chi_edu_tblTableAdapter.all_val_up(sum, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_adp1(0).emergency_pat_no, eme_chi_edu_adp1(0).child_edu_no)
            ' Both totals are saved into the same record, keyed by emergency_pat_no and
            ' child_edu_no, that uni_val_up updated.
            Eme_chi_edu_tblTableAdapter.upall_val_up(u_sum, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_adp1(0).emergency_pat_no, eme_chi_edu_adp1(0).child_edu_no)
            ' cals receives the current selection controls before subeme_chi_edu_all_cal runs with
            ' this form passed in.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subeme_chi_edu_all_cal(Me)
        End If

    End Sub
End Class
