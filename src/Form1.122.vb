' Recalculates a child's per-year university costs whenever the text box
' subinc_chi_edu_college_school_val7 is validated, using its value as the total to spread. The
' handler first saves pending edits, then reads the child's education row, the plan's base date,
' the education growth percent, the child's family record and a master row chosen by school type.
' It spreads the total over up to six university years, both as plain amounts and compounded by
' the growth rate, and writes those twelve figures through Eme_chi_edu_tblTableAdapter. It then
' re-reads the education rows, shows and stores the plain and compounded totals, and hands the
' form to cals.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clause below can attach its Validated handler; Validated
    ''' fires only after focus leaves and validation has not been cancelled.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_college_school_val7 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Every input is read with Item(0), so each lookup below must return at least one row, or the
    ''' typed table throws. plan_sel_family_no and sel_fami_pat_no must hold integer text for CInt
    ''' to succeed.
    ''' </summary>
    Private Sub subinc_chi_edu_college_school_val7_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_college_school_val7.Validated
        ' The edit is committed and saved first so the adapter reads below, and the later re-query
        ' of the education rows, see the value just typed rather than the stored one.
        Me.Eme_chi_edu_tbl4_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim college_total As Double
        ' If the text is not a number, TryParse leaves college_total at 0, and every amount
        ' derived from it becomes 0.
        Double.TryParse(subinc_chi_edu_college_school_val7.Text, college_total)

        Dim dvi As moneyDataSet.eme_chi_edu_tbl4_7DataTable = Eme_chi_edu_tbl4_7TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim bp As moneyDataSet.fam_pat_tblDataTable
        bp = Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim ss1_1() As String
        ' base_date is expected as year/month/day; the three parts are used later to find the
        ' child's school-year age at the base date.
        ss1_1 = Split(bp.Item(0).base_date, "/")
        Dim up1 As Decimal
        Dim equal_up As moneyDataSet.increase_budget_pay_tblDataTable
        equal_up = Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' education_up_per is a percentage, so 2 gives a yearly factor of 1.02 in the compounded
        ' amounts below.
        up1 = equal_up.Item(0).education_up_per
        Dim dtf As moneyDataSet.fam_stru_tblDataTable
        ' Selects the child's family-structure row through child_edu_fs_no; its birthday is used
        ' only when the child is not yet at university.
        dtf = Fam_stru_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), dvi.Item(0).child_edu_fs_no)

        Dim unval As Double = 0
        Dim uplimit_val_uni As Double = 0
        Dim average_val As Double
        Dim cal_day As String
        ' Builds the master key as "大学" followed by collenge_mno; study_mno is appended only for
        ' 私立 with a non-empty study_mno.
        If dvi.Item(0).collenge_mno = "国立" Then
            cal_day = "大学" & dvi.Item(0).collenge_mno
        ElseIf dvi.Item(0).collenge_mno = "私立" And dvi.Item(0).study_mno <> "" Then
            cal_day = "大学" & dvi.Item(0).collenge_mno & dvi.Item(0).study_mno
        Else
            cal_day = "大学" & dvi.Item(0).collenge_mno
        End If
        Dim edu_day As moneyDataSet.edu_mstDataTable
        edu_day = Edu_mstTableAdapter.GetData(cal_day)
        Dim sjk_un1 As Double = 0
        Dim sjk_un2 As Double = 0
        Dim sjk_un3 As Double = 0
        Dim sjk_un4 As Double = 0
        Dim sjk_un5 As Double = 0
        Dim sjk_un6 As Double = 0
        Dim sjk_un1_up As Double = 0
        Dim sjk_un2_up As Double = 0
        Dim sjk_un3_up As Double = 0
        Dim sjk_un4_up As Double = 0
        Dim sjk_un5_up As Double = 0
        Dim sjk_un6_up As Double = 0
        Dim uni_time_r As Double = 0
        Dim sum_mon_uni As Double = 0
        Dim st_num As Double = 0

        Dim rst As moneyDataSet.eme_chi_edu_tblDataTable
        Dim until_uni_num As Integer
        Dim age_num As Double = 0
        ' If no master row matches the key, nothing after the save runs: no amounts are written
        ' and the labels keep their old text.
        If edu_day.Rows.Count > 0 Then

            ' For 社会人 both the first-year and later-year amounts are 0, so all six yearly slots
            ' end up 0.
            If dvi.Item(0).collenge_mno = "社会人" Then

                uni_time_r = 0
                average_val = uni_time_r
            Else
                If dvi.Item(0).sch_status_mno = "大学" Then

                    ' Already past the first year, the total is split evenly over the years left,
                    ' counting the current one. Example: total 300, school_age 4, grade 2 gives
                    ' Ceiling(300 / 3) = 100 per year. If grade exceeds school_age, both amounts
                    ' stay 0.
                    If dvi.Item(0).sch_status_grade <> 1 Then

                        If edu_day.Item(0).school_age >= dvi.Item(0).sch_status_grade Then
                            uni_time_r = Math.Ceiling(college_total / (edu_day.Item(0).school_age - dvi.Item(0).sch_status_grade + 1))
                            average_val = uni_time_r
                        End If
                    Else
                        ' In first year, the total is divided in proportion to the master's
                        ' first-year and later-year costs, with send_money added to every year.
                        ' Example: first 100, next 80, send 20, school_age 4 gives a weight of 120
                        ' + 100 × 3 = 420; a total of 840 yields 240 for year one and 200 for each
                        ' later year.
                        If dvi.Item(0).area_mno = "仕送り" Then
                            sum_mon_uni = edu_day.Item(0).first_year_money + edu_day.Item(0).send_money + (edu_day.Item(0).next_year_money + edu_day.Item(0).send_money) * (edu_day.Item(0).school_age - 1)
                            uni_time_r = Math.Ceiling(college_total * (edu_day.Item(0).first_year_money + edu_day.Item(0).send_money) / sum_mon_uni)
                            average_val = Math.Ceiling(college_total * (edu_day.Item(0).next_year_money + edu_day.Item(0).send_money) / sum_mon_uni)
                        Else
                            sum_mon_uni = edu_day.Item(0).first_year_money + edu_day.Item(0).next_year_money * (edu_day.Item(0).school_age - 1)
                            uni_time_r = Math.Ceiling(college_total * edu_day.Item(0).first_year_money / sum_mon_uni)
                            average_val = Math.Ceiling(college_total * edu_day.Item(0).next_year_money / sum_mon_uni)
                        End If
                    End If
                Else
                    ' Before university the same proportional split is used, so year one and later
                    ' years get different shares whenever first_year_money and next_year_money
                    ' differ.
                    If dvi.Item(0).area_mno = "仕送り" Then
                        sum_mon_uni = edu_day.Item(0).first_year_money + edu_day.Item(0).send_money + (edu_day.Item(0).next_year_money + edu_day.Item(0).send_money) * (edu_day.Item(0).school_age - 1)
                        uni_time_r = Math.Ceiling(college_total * (edu_day.Item(0).first_year_money + edu_day.Item(0).send_money) / sum_mon_uni)
                        average_val = Math.Ceiling(college_total * (edu_day.Item(0).next_year_money + edu_day.Item(0).send_money) / sum_mon_uni)
                    Else
                        sum_mon_uni = edu_day.Item(0).first_year_money + edu_day.Item(0).next_year_money * (edu_day.Item(0).school_age - 1)
                        uni_time_r = Math.Ceiling(college_total * edu_day.Item(0).first_year_money / sum_mon_uni)
                        average_val = Math.Ceiling(college_total * edu_day.Item(0).next_year_money / sum_mon_uni)
                    End If
                End If
            End If
            '●①大学の１年次と②大学入学前の1年次の以降の計算に使用する整数
            st_num = 0

            ' The slots run backwards: sjk_un6 holds university year one and sjk_un1 year six.
            ' Years before the current grade are zeroed; from the current grade on, each slot gets
            ' average_val and a compounded copy. Years five and six are filled together, and only
            ' when school_age is at least 6.
            If dvi.Item(0).sch_status_grade = 6 Then
                sjk_un6 = 0
                sjk_un6_up = 0
                sjk_un5 = 0
                sjk_un5_up = 0

                If edu_day.Item(0).school_age >= 3 Then
                    sjk_un4 = 0
                    sjk_un4_up = 0
                End If
                If edu_day.Item(0).school_age >= 4 Then
                    sjk_un3 = 0
                    sjk_un3_up = 0
                End If
                If edu_day.Item(0).school_age >= 6 Then
                    sjk_un2 = 0
                    sjk_un2_up = 0
                    st_num = st_num
                    sjk_un1 = average_val
                    sjk_un1_up = (1 + up1 / 100) ^ st_num * average_val

                End If
            End If

            If dvi.Item(0).sch_status_grade = 5 Then
                sjk_un6 = 0
                sjk_un6_up = 0
                sjk_un5 = 0
                sjk_un5_up = 0
                If edu_day.Item(0).school_age >= 3 Then
                    sjk_un4 = 0
                    sjk_un4_up = 0
                End If
                If edu_day.Item(0).school_age >= 4 Then
                    sjk_un3 = 0
                    sjk_un3_up = 0
                End If

                If edu_day.Item(0).school_age >= 6 Then
                    st_num = st_num
                    sjk_un2 = average_val
                    sjk_un2_up = (1 + up1 / 100) ^ st_num * average_val
                    st_num += 1

                    sjk_un1 = average_val
                    sjk_un1_up = (1 + up1 / 100) ^ st_num * average_val

                End If
            End If

            ' In grade 4, year four starts at exponent 0 when school_age is at least 4. When
            ' school_age is at least 6, years five and six get exponents 1 and 2.
            If dvi.Item(0).sch_status_grade = 4 Then
                sjk_un6 = 0
                sjk_un6_up = 0
                sjk_un5 = 0
                sjk_un5_up = 0
                If edu_day.Item(0).school_age >= 3 Then
                    sjk_un4 = 0
                    sjk_un4_up = 0

                End If
                If edu_day.Item(0).school_age >= 4 Then
                    st_num = st_num
                    sjk_un3 = average_val
                    sjk_un3_up = (1 + up1 / 100) ^ st_num * average_val

                End If
                If edu_day.Item(0).school_age >= 6 Then
                    st_num += 1

                    sjk_un2 = average_val
                    sjk_un2_up = (1 + up1 / 100) ^ st_num * average_val
                    st_num += 1
                    sjk_un1 = average_val
                    sjk_un1_up = (1 + up1 / 100) ^ st_num * average_val

                End If
            End If

            If dvi.Item(0).sch_status_grade = 3 Then
                sjk_un6 = 0
                sjk_un6_up = 0
                sjk_un5 = 0
                sjk_un5_up = 0
                If edu_day.Item(0).school_age >= 3 Then
                    st_num = st_num
                    sjk_un4 = average_val
                    sjk_un4_up = (1 + up1 / 100) ^ st_num * average_val

                End If
                If edu_day.Item(0).school_age >= 4 Then
                    st_num += 1
                    sjk_un3 = average_val
                    sjk_un3_up = (1 + up1 / 100) ^ st_num * average_val

                End If
                If edu_day.Item(0).school_age >= 6 Then
                    st_num += 1

                    sjk_un2 = average_val
                    sjk_un2_up = (1 + up1 / 100) ^ st_num * average_val
                    st_num += 1
                    sjk_un1 = average_val
                    sjk_un1_up = (1 + up1 / 100) ^ st_num * average_val
                End If
            End If

            If dvi.Item(0).sch_status_grade = 2 Then
                sjk_un6 = 0
                sjk_un6_up = 0
                st_num = st_num
                sjk_un5 = average_val
                sjk_un5_up = (1 + up1 / 100) ^ st_num * average_val
                If edu_day.Item(0).school_age >= 3 Then
                    st_num += 1
                    sjk_un4 = average_val
                    sjk_un4_up = (1 + up1 / 100) ^ st_num * average_val

                End If
                If edu_day.Item(0).school_age >= 4 Then
                    st_num += 1
                    sjk_un3 = average_val
                    sjk_un3_up = (1 + up1 / 100) ^ st_num * average_val

                End If
                If edu_day.Item(0).school_age >= 6 Then
                    st_num += 1

                    sjk_un2 = average_val
                    sjk_un2_up = (1 + up1 / 100) ^ st_num * average_val
                    st_num += 1
                    sjk_un1 = average_val
                    sjk_un1_up = (1 + up1 / 100) ^ st_num * average_val
                End If
            End If
            ' Only grade 1 uses uni_time_r, the first-year share, for sjk_un6; later years use
            ' average_val. With up1 = 2, year two's compounded amount is average_val × 1.02.
            If dvi.Item(0).sch_status_grade = 1 Then
                st_num = st_num
                sjk_un6 = uni_time_r
                sjk_un6_up = (1 + up1 / 100) ^ st_num * uni_time_r
                st_num += 1
                sjk_un5 = average_val
                sjk_un5_up = (1 + up1 / 100) ^ st_num * average_val
                If edu_day.Item(0).school_age >= 3 Then
                    st_num += 1
                    sjk_un4 = average_val
                    sjk_un4_up = (1 + up1 / 100) ^ st_num * average_val

                End If
                If edu_day.Item(0).school_age >= 4 Then
                    st_num += 1
                    sjk_un3 = average_val
                    sjk_un3_up = (1 + up1 / 100) ^ st_num * average_val

                End If
                If edu_day.Item(0).school_age >= 6 Then
                    st_num += 1

                    sjk_un2 = average_val
                    sjk_un2_up = (1 + up1 / 100) ^ st_num * average_val
                    st_num += 1
                    sjk_un1 = average_val
                    sjk_un1_up = (1 + up1 / 100) ^ st_num * average_val
                End If
            End If
            ' This check is separate from the grade checks above, so for a child not yet at
            ' university it runs after any grade block that matched. It overwrites the slots it
            ' assigns, and a slot it skips keeps the earlier value.
            If dvi.Item(0).sch_status_mno = "" Or dvi.Item(0).sch_status_mno = "幼稚園" Or dvi.Item(0).sch_status_mno = "小学校" Or dvi.Item(0).sch_status_mno = "中学校" Or dvi.Item(0).sch_status_mno = "高校" Then

                ' age_num is the base year minus the birth year, plus one for a birth before April
                ' or on April 1, which puts the child with the older school cohort. Without a
                ' birthday it stays 0.
                If dtf.Item(0).Isfam_birthdayNull = False Then
                    Dim ss3ss2() As String
                    Dim ss3 As String
                    ss3 = dtf.Item(0).fam_birthday
                    ss3ss2 = Split(ss3, "/")
                    age_num = CDbl(ss1_1(0)) - CDbl(ss3ss2(0))
                    If (CDbl(ss3ss2(1)) = 4 And CDbl(ss3ss2(2)) = 1) Or CDbl(ss3ss2(1)) < 4 Then
                        age_num += 1

                    End If
                End If
                ' A base date before April, or on April 1, belongs to the previous school year, so
                ' one is taken off. Example: a child born in June ten years before the base year,
                ' with a base date in May, keeps age_num 10.
                If (CDbl(ss1_1(1)) = 4 And CDbl(ss1_1(2)) = 1) Or CDbl(ss1_1(1)) < 4 Then age_num = age_num - 1

                ' Years left until university entry at age 19; with age_num 10, year one is
                ' compounded by (1 + up1 / 100) ^ 9 and each later year by one more power.
                until_uni_num = CInt(19 - age_num)
                st_num = until_uni_num
                sjk_un6 = uni_time_r
                sjk_un6_up = (1 + up1 / 100) ^ st_num * uni_time_r
                st_num += 1
                sjk_un5 = average_val
                sjk_un5_up = (1 + up1 / 100) ^ st_num * average_val
                If edu_day.Item(0).school_age >= 3 Then
                    st_num += 1
                    sjk_un4 = average_val
                    sjk_un4_up = (1 + up1 / 100) ^ st_num * average_val

                End If
                If edu_day.Item(0).school_age >= 4 Then
                    st_num += 1
                    sjk_un3 = average_val
                    sjk_un3_up = (1 + up1 / 100) ^ st_num * average_val

                End If
                If edu_day.Item(0).school_age >= 6 Then
                    st_num += 1

                    sjk_un2 = average_val
                    sjk_un2_up = (1 + up1 / 100) ^ st_num * average_val
                    st_num += 1
                    sjk_un1 = average_val
                    sjk_un1_up = (1 + up1 / 100) ^ st_num * average_val
                End If

            End If

            ' The six plain amounts go first, then the six compounded ones, both from year one to
            ' year six, keyed by family, pattern, emergency_pat_no and child_edu_no.
            Eme_chi_edu_tblTableAdapter.uni_val_up(CDec(sjk_un6), CDec(sjk_un5), CDec(sjk_un4), CDec(sjk_un3), CDec(sjk_un2), CDec(sjk_un1), CDec(sjk_un6_up), CDec(sjk_un5_up), CDec(sjk_un4_up), CDec(sjk_un3_up), CDec(sjk_un2_up), CDec(sjk_un1_up), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), dvi.Item(0).emergency_pat_no, dvi.Item(0).child_edu_no)



            ' Re-reads the education rows after the write above, so the university slots just
            ' stored count in the totals.
            rst = Eme_chi_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 7, 4)
            If rst.Rows.Count > 0 Then
                ' Each pass replaces unval and uplimit_val_uni instead of adding to them, so the
                ' values left after the loop come from the last row. With no rows both stay 0.
                For i_v As Integer = 0 To rst.Rows.Count - 1
                    unval = rst.Item(i_v).kind_school_val + rst.Item(i_v).ele_school_val + rst.Item(i_v).mid_school_val + rst.Item(i_v).high_school_val + rst.Item(i_v).univ_school_val
                    ' The compounded total is rounded to a whole number with halves going up, so
                    ' 2.5 becomes 3. The plain total is not rounded.
                    uplimit_val_uni = Math.Round(rst.Item(i_v).kind1_upval + rst.Item(i_v).kind2_upval + rst.Item(i_v).kind3_upval + rst.Item(i_v).kind4_upval + rst.Item(i_v).kind5_upval + rst.Item(i_v).kind6_upval _
                                    + rst.Item(i_v).ele1_upval + rst.Item(i_v).ele2_upval + rst.Item(i_v).ele3_upval + rst.Item(i_v).ele4_upval + rst.Item(i_v).ele5_upval + rst.Item(i_v).ele6_upval _
                                    + rst.Item(i_v).mid1_upval + rst.Item(i_v).mid2_upval + rst.Item(i_v).mid3_upval + rst.Item(i_v).high1_upval + rst.Item(i_v).high2_upval + rst.Item(i_v).high3_upval _
                                    + rst.Item(i_v).uni1_upval + rst.Item(i_v).uni2_upval + rst.Item(i_v).uni3_upval + rst.Item(i_v).uni4_upval + rst.Item(i_v).uni5_upval + rst.Item(i_v).uni6_upval, 0, MidpointRounding.AwayFromZero)

                Next
            End If
            ' The Double totals are turned into label text by the implicit conversion, so any
            ' fractions in unval are shown as they are.
            subinc_chi_edu_all_val_label7.Text = unval
            subinc_chi_edu_all_upval_label7.Text = uplimit_val_uni

            ' Both totals are stored against the same keys used for the yearly slots.
            Eme_chi_edu_tblTableAdapter.all_val_up(CDec(unval), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), dvi.Item(0).emergency_pat_no, dvi.Item(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(CDec(uplimit_val_uni), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), dvi.Item(0).emergency_pat_no, dvi.Item(0).child_edu_no)
            ' cals is given the two selection controls and then the form itself, only after both
            ' totals have been stored.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subinc_chi_edu_all_cal(Me)
        End If

    End Sub

End Class
