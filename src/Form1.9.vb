' Recalculates the middle-school fee figures for child numbers 3 and 4 when the user leaves the
' matching amount box, using two near-identical handlers that differ only in the child tables,
' binding source, labels and child number they use. Each handler saves pending edits, then reloads
' the child row, the plan's base date, the education growth rate and a fee master row. It splits
' the entered total into per-year amounts, inflates each by the growth rate and writes them back
' through mid_val_up. It then refreshes the child's total labels and stored totals and passes the
' selected family and pattern controls to cals before calling chi_edu_all_cal. Every lookup is
' keyed on the text of plan_sel_family_no and sel_fami_pat_no.
Partial Public Class Form1
    Private Sub chi_edu_mid_school_val3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles chi_edu_mid_school_val3.Validated
        Dim child_edu_tbl_up As moneyDataSet.child_edu_tbl3DataTable
        Dim stru_detail As moneyDataSet.fam_stru_tblDataTable
        Dim pat_tbl_base As moneyDataSet.fam_pat_tblDataTable
        ' EndEdit pushes the typed value into the dataset before UpdateAll saves it, so the rows
        ' reloaded below already contain the new entry.
        Child_edu_tbl3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        ' Only row 0 of each lookup is used, and indexing row 0 throws if a query returns nothing.
        child_edu_tbl_up = Child_edu_tbl3TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        pat_tbl_base = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim ray_base1() As String
        ' base_date is split on "/" into year, month and day parts, which are used only by the age
        ' calculation further down.
        ray_base1 = Split(pat_tbl_base(0).base_date, "/")

        Dim base_ed_up_per As moneyDataSet.increase_budget_pay_tblDataTable
        base_ed_up_per = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' ed_per is a percentage, so a value of 2 gives a yearly growth factor of 1.02.
        Dim ed_per As Decimal = base_ed_up_per(0).education_up_per
        ' Fetches the family structure row for this child, whose birthday feeds the age
        ' calculation.
        stru_detail = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, child_edu_tbl_up(0).child_edu_fs_no)
        Dim mid_school_val_x As Double
        Dim mid_school_val_y As Double
        Dim sum_grade As Double

        Dim mid_school As String
        Dim edu_money As moneyDataSet.edu_mstDataTable

        ' The fee master key is "中学校" followed by the child's mid_school_mno, so a different
        ' school type selects a different fee row.
        mid_school = "中学校" + child_edu_tbl_up(0).mid_school_mno
        edu_money = Edu_mstTableAdapter.GetData(mid_school)

        Dim mid_input As Double = 0
        If IsNumeric(chi_edu_mid_school_val3.Text) Then mid_input = CDbl(chi_edu_mid_school_val3.Text)

        ' With no fee row the handler leaves without writing any amounts, although the save above
        ' has already run.
        If edu_money.Rows.Count > 0 Then
        Else
            Exit Sub
        End If

        '中学及びその他の場合
        If child_edu_tbl_up(0).sch_status_mno = "中学校" Then

            '今回の年度を入れる
            If child_edu_tbl_up(0).sch_status_grade = 1 Then
                ' Splits the total in proportion to the first-year and later-year fees: with first
                ' 150, next 75 and school_age 3, sum_grade is 300, so an input of 300 gives x =
                ' 150 and y = 75.
                sum_grade = edu_money(0).first_year_money + edu_money(0).next_year_money * (edu_money(0).school_age - 1)
                ' The text box value is read through mid_input, so empty or non-numeric text
                ' counts as 0 here.
                mid_school_val_x = Math.Ceiling(mid_input * edu_money(0).first_year_money / sum_grade)
                mid_school_val_y = Math.Ceiling(mid_input * edu_money(0).next_year_money / sum_grade)
            Else
                ' A child already past the first year spreads the input evenly over the remaining
                ' years: school_age 3 and grade 2 gives a divisor of 2, so 300 becomes 150 per
                ' year with no separate first-year share.
                mid_school_val_x = Math.Ceiling(mid_input / (edu_money(0).school_age - child_edu_tbl_up(0).sch_status_grade + 1))
                mid_school_val_y = mid_school_val_x
            End If

        ElseIf child_edu_tbl_up(0).sch_status_mno = "大学" Or child_edu_tbl_up(0).sch_status_mno = "高校" Then

            ' For high school or university the middle-school years are already over, so every
            ' amount below ends up as 0.
            mid_school_val_x = 0
            mid_school_val_y = mid_school_val_x

        Else

            ' Any other status, such as a child not yet in middle school, uses the same
            ' proportional split as a first-year pupil.
            sum_grade = edu_money(0).first_year_money + edu_money(0).next_year_money * (edu_money(0).school_age - 1)
            mid_school_val_x = Math.Ceiling(mid_input * edu_money(0).first_year_money / sum_grade)
            mid_school_val_y = Math.Ceiling(mid_input * edu_money(0).next_year_money / sum_grade)
        End If

        ' Doubles start at 0, so any slot that no block below assigns is written as 0.
        Dim bb, bc, bd, be, bf, bg, grade_up As Double
        grade_up = 0
        ' Grade 3 keeps only the final-year pair (bb, be), with exponent 0 so be equals bb.
        If child_edu_tbl_up(0).sch_status_grade = 3 Then
            bd = 0
            bg = 0
            bc = 0
            bf = 0

            grade_up = grade_up
            bb = mid_school_val_y
            be = (1 + ed_per / 100) ^ grade_up * mid_school_val_y
        End If
        ' Grade 2 fills the second-year pair at exponent 0 and the final-year pair at exponent 1,
        ' clearing the first-year pair.
        If child_edu_tbl_up(0).sch_status_grade = 2 Then
            bd = 0
            bg = 0

            grade_up = grade_up
            bc = mid_school_val_y
            bf = (1 + ed_per / 100) ^ grade_up * mid_school_val_y
            grade_up = grade_up + 1
            bb = mid_school_val_y
            be = (1 + ed_per / 100) ^ grade_up * mid_school_val_y
        End If
        ' Grade 1 fills all three pairs at exponents 0, 1 and 2: with y = 75 and ed_per 2, bf is
        ' 76.5 and be is about 78.03.
        If child_edu_tbl_up(0).sch_status_grade = 1 Then
            grade_up = grade_up
            bd = mid_school_val_x
            bg = (1 + ed_per / 100) ^ grade_up * mid_school_val_x
            grade_up = grade_up + 1
            bc = mid_school_val_y
            bf = (1 + ed_per / 100) ^ grade_up * mid_school_val_y
            grade_up = grade_up + 1
            bb = mid_school_val_y
            be = (1 + ed_per / 100) ^ grade_up * mid_school_val_y
        End If

        ' For any status other than the three named ones this block overwrites whatever the grade
        ' blocks above set, starting the exponent at the number of years computed here.
        If child_edu_tbl_up(0).sch_status_mno <> "中学校" And child_edu_tbl_up(0).sch_status_mno <> "高校" And child_edu_tbl_up(0).sch_status_mno <> "大学" Then
            Dim childbir() As String
            Dim base, st As Double
            'nullチェック
            If stru_detail(0).Isfam_birthdayNull = False Then
                Dim cb As String
                cb = stru_detail(0).fam_birthday
                childbir = Split(cb, "/")
                ' The split parts are strings, and this subtraction and the comparisons below rely
                ' on their implicit conversion to numbers.
                st = ray_base1(0) - childbir(0)
                ' Dates from January to March, or on April 1, count toward the previous
                ' April-based year, and the base date gets the same treatment in the opposite
                ' direction.
                If (childbir(1) = 4 And childbir(2) = 1) Or childbir(1) < 4 Then st = st + 1
            End If
            If (ray_base1(1) = 4 And ray_base1(2) = 1) Or ray_base1(1) < 4 Then st = st - 1
            ' Example: a child born in May of year Y with a June base date in year Y+5 gives st =
            ' 5 and base = 8, so the three yearly amounts grow with exponents 8, 9 and 10.
            base = 13 - st

            grade_up = base
            bd = mid_school_val_x
            bg = (1 + ed_per / 100) ^ grade_up * mid_school_val_x
            grade_up = grade_up + 1
            bc = mid_school_val_y
            bf = (1 + ed_per / 100) ^ grade_up * mid_school_val_y
            grade_up = grade_up + 1
            bb = mid_school_val_y
            be = (1 + ed_per / 100) ^ grade_up * mid_school_val_y
        End If

        ' The arguments go in the order bd, bc, bb and then bg, bf, be: the three base amounts
        ' first, then the three grown amounts.
        Child_edu_tblTableAdapter.mid_val_up(bd, bc, bb, bg, bf, be, plan_sel_family_no.Text, sel_fami_pat_no.Text, child_edu_tbl_up(0).child_edu_no)


        '第○子の学費の内容を再計算
        Dim chil_cost As Double
        Dim chil_up_ary As Double

        Dim child_tbl2 As moneyDataSet.child_edu_tblDataTable
        ' The final argument 3 selects this child's summary rows.
        child_tbl2 = Child_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 3)
        If child_tbl2.Rows.Count > 0 Then
            ' Each pass overwrites both totals, so after the loop they hold the last row's values,
            ' and with no rows both stay 0.
            For k = 0 To child_tbl2.Rows.Count - 1

                chil_cost = child_tbl2(k).kind_school_val + child_tbl2(k).ele_school_val + child_tbl2(k).mid_school_val + child_tbl2(k).high_school_val + child_tbl2(k).univ_school_val

                ' Adds the growth-adjusted amounts for every school stage and rounds halves away
                ' from zero, so a sum of 2.5 becomes 3.
                chil_up_ary = Math.Round(child_tbl2(k).kind1_upval + child_tbl2(k).kind2_upval + child_tbl2(k).kind3_upval + child_tbl2(k).kind4_upval + child_tbl2(k).kind5_upval + child_tbl2(k).kind6_upval + child_tbl2(k).ele1_upval + child_tbl2(k).ele2_upval + child_tbl2(k).ele3_upval + child_tbl2(k).ele4_upval + child_tbl2(k).ele5_upval + child_tbl2(k).ele6_upval + child_tbl2(k).mid1_upval + child_tbl2(k).mid2_upval + child_tbl2(k).mid3_upval + child_tbl2(k).high1_upval + child_tbl2(k).high2_upval + child_tbl2(k).high3_upval + child_tbl2(k).uni1_upval + child_tbl2(k).uni2_upval + child_tbl2(k).uni3_upval + child_tbl2(k).uni4_upval + child_tbl2(k).uni5_upval + child_tbl2(k).uni6_upval, 0, MidpointRounding.AwayFromZero)

            Next
        End If

        ' The Double totals are converted implicitly to text for the labels.
        chi_edu_all_val_label3.Text = chil_cost
        chi_edu_all_upval_label3.Text = chil_up_ary

        ' The same totals are stored on the child row identified by child_edu_no.
        Child_edu_tblTableAdapter.all_val_up(chil_cost, plan_sel_family_no.Text, sel_fami_pat_no.Text, child_edu_tbl_up(0).child_edu_no)
        Child_edu_tblTableAdapter.upall_val_up(chil_up_ary, plan_sel_family_no.Text, sel_fami_pat_no.Text, child_edu_tbl_up(0).child_edu_no)

        ' Both selector controls are handed to cals before chi_edu_all_cal runs, so it sees the
        ' current family and pattern.
        cals.plan_sel_family_no = plan_sel_family_no
        cals.sel_fami_pat_no = sel_fami_pat_no
        cals.chi_edu_all_cal(Me)
    End Sub

    ''' <summary>
    ''' Follows the same steps as the handler above but uses the child-4 table adapter, binding
    ''' source, labels and child number.
    ''' </summary>
    Private Sub chi_edu_mid_school_val4_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles chi_edu_mid_school_val4.Validated
        Dim child_edu_tbl_up As moneyDataSet.child_edu_tbl4DataTable
        Dim stru_detail As moneyDataSet.fam_stru_tblDataTable
        Dim pat_tbl_base As moneyDataSet.fam_pat_tblDataTable
        ' Commits and saves the edit first, so the child-4 row reloaded below reflects what was
        ' typed.
        Child_edu_tbl4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        child_edu_tbl_up = Child_edu_tbl4TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        pat_tbl_base = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim ray_base1() As String
        ray_base1 = Split(pat_tbl_base(0).base_date, "/")

        Dim base_ed_up_per As moneyDataSet.increase_budget_pay_tblDataTable
        base_ed_up_per = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim ed_per As Decimal = base_ed_up_per(0).education_up_per
        stru_detail = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, child_edu_tbl_up(0).child_edu_fs_no)
        Dim mid_school_val_x As Double
        Dim mid_school_val_y As Double
        Dim sum_grade As Double

        Dim mid_school As String
        Dim edu_money As moneyDataSet.edu_mstDataTable

        mid_school = "中学校" + child_edu_tbl_up(0).mid_school_mno
        edu_money = Edu_mstTableAdapter.GetData(mid_school)

        Dim mid_input As Double = 0
        ' A blank or non-numeric entry counts as 0 here as well, which makes every computed amount
        ' 0.
        If IsNumeric(chi_edu_mid_school_val4.Text) Then mid_input = CDbl(chi_edu_mid_school_val4.Text)

        If edu_money.Rows.Count > 0 Then
        Else
            Exit Sub
        End If

        '中学及びその他の場合
        If child_edu_tbl_up(0).sch_status_mno = "中学校" Then

            '今回の年度を入れる
            If child_edu_tbl_up(0).sch_status_grade = 1 Then
                sum_grade = edu_money(0).first_year_money + edu_money(0).next_year_money * (edu_money(0).school_age - 1)
                mid_school_val_x = Math.Ceiling(mid_input * edu_money(0).first_year_money / sum_grade)
                mid_school_val_y = Math.Ceiling(mid_input * edu_money(0).next_year_money / sum_grade)
            Else
                ' Same even split over the remaining years: school_age 3 and grade 3 leaves a
                ' divisor of 1, so the whole input goes to the final year.
                mid_school_val_x = Math.Ceiling(mid_input / (edu_money(0).school_age - child_edu_tbl_up(0).sch_status_grade + 1))
                mid_school_val_y = mid_school_val_x
            End If

        ElseIf child_edu_tbl_up(0).sch_status_mno = "大学" Or child_edu_tbl_up(0).sch_status_mno = "高校" Then

            mid_school_val_x = 0
            mid_school_val_y = mid_school_val_x

        Else

            sum_grade = edu_money(0).first_year_money + edu_money(0).next_year_money * (edu_money(0).school_age - 1)
            mid_school_val_x = Math.Ceiling(mid_input * edu_money(0).first_year_money / sum_grade)
            mid_school_val_y = Math.Ceiling(mid_input * edu_money(0).next_year_money / sum_grade)
        End If

        Dim bb, bc, bd, be, bf, bg, grade_up As Double
        grade_up = 0
        If child_edu_tbl_up(0).sch_status_grade = 3 Then
            bd = 0
            bg = 0
            bc = 0
            bf = 0

            grade_up = grade_up
            bb = mid_school_val_y
            be = (1 + ed_per / 100) ^ grade_up * mid_school_val_y
        End If
        If child_edu_tbl_up(0).sch_status_grade = 2 Then
            bd = 0
            bg = 0

            grade_up = grade_up
            bc = mid_school_val_y
            bf = (1 + ed_per / 100) ^ grade_up * mid_school_val_y
            grade_up = grade_up + 1
            bb = mid_school_val_y
            be = (1 + ed_per / 100) ^ grade_up * mid_school_val_y
        End If
        If child_edu_tbl_up(0).sch_status_grade = 1 Then
            grade_up = grade_up
            bd = mid_school_val_x
            bg = (1 + ed_per / 100) ^ grade_up * mid_school_val_x
            grade_up = grade_up + 1
            bc = mid_school_val_y
            bf = (1 + ed_per / 100) ^ grade_up * mid_school_val_y
            grade_up = grade_up + 1
            bb = mid_school_val_y
            be = (1 + ed_per / 100) ^ grade_up * mid_school_val_y
        End If

        ' For statuses other than the three named ones, the age-based exponent again replaces the
        ' values set by the grade blocks.
        If child_edu_tbl_up(0).sch_status_mno <> "中学校" And child_edu_tbl_up(0).sch_status_mno <> "高校" And child_edu_tbl_up(0).sch_status_mno <> "大学" Then
            Dim childbir() As String
            Dim base, st As Double
            'nullチェック
            If stru_detail(0).Isfam_birthdayNull = False Then
                Dim cb As String
                cb = stru_detail(0).fam_birthday
                childbir = Split(cb, "/")
                st = ray_base1(0) - childbir(0)
                If (childbir(1) = 4 And childbir(2) = 1) Or childbir(1) < 4 Then st = st + 1
            End If
            If (ray_base1(1) = 4 And ray_base1(2) = 1) Or ray_base1(1) < 4 Then st = st - 1
            base = 13 - st

            grade_up = base
            bd = mid_school_val_x
            bg = (1 + ed_per / 100) ^ grade_up * mid_school_val_x
            grade_up = grade_up + 1
            bc = mid_school_val_y
            bf = (1 + ed_per / 100) ^ grade_up * mid_school_val_y
            grade_up = grade_up + 1
            bb = mid_school_val_y
            be = (1 + ed_per / 100) ^ grade_up * mid_school_val_y
        End If

        Child_edu_tblTableAdapter.mid_val_up(bd, bc, bb, bg, bf, be, plan_sel_family_no.Text, sel_fami_pat_no.Text, child_edu_tbl_up(0).child_edu_no)


        '第○子の学費の内容を再計算
        Dim chil_cost As Double
        Dim chil_up_ary As Double

        Dim child_tbl2 As moneyDataSet.child_edu_tblDataTable
        ' Child number 4 selects the summary rows whose totals refresh the child-4 labels.
        child_tbl2 = Child_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 4)
        If child_tbl2.Rows.Count > 0 Then
            For k = 0 To child_tbl2.Rows.Count - 1

                chil_cost = child_tbl2(k).kind_school_val + child_tbl2(k).ele_school_val + child_tbl2(k).mid_school_val + child_tbl2(k).high_school_val + child_tbl2(k).univ_school_val

                chil_up_ary = Math.Round(child_tbl2(k).kind1_upval + child_tbl2(k).kind2_upval + child_tbl2(k).kind3_upval + child_tbl2(k).kind4_upval + child_tbl2(k).kind5_upval + child_tbl2(k).kind6_upval + child_tbl2(k).ele1_upval + child_tbl2(k).ele2_upval + child_tbl2(k).ele3_upval + child_tbl2(k).ele4_upval + child_tbl2(k).ele5_upval + child_tbl2(k).ele6_upval + child_tbl2(k).mid1_upval + child_tbl2(k).mid2_upval + child_tbl2(k).mid3_upval + child_tbl2(k).high1_upval + child_tbl2(k).high2_upval + child_tbl2(k).high3_upval + child_tbl2(k).uni1_upval + child_tbl2(k).uni2_upval + child_tbl2(k).uni3_upval + child_tbl2(k).uni4_upval + child_tbl2(k).uni5_upval + child_tbl2(k).uni6_upval, 0, MidpointRounding.AwayFromZero)

            Next
        End If

        ' With no summary rows these labels show 0.
        chi_edu_all_val_label4.Text = chil_cost
        chi_edu_all_upval_label4.Text = chil_up_ary

        Child_edu_tblTableAdapter.all_val_up(chil_cost, plan_sel_family_no.Text, sel_fami_pat_no.Text, child_edu_tbl_up(0).child_edu_no)
        Child_edu_tblTableAdapter.upall_val_up(chil_up_ary, plan_sel_family_no.Text, sel_fami_pat_no.Text, child_edu_tbl_up(0).child_edu_no)

        ' Same order as above: the selectors are assigned before chi_edu_all_cal is called with
        ' this form.
        cals.plan_sel_family_no = plan_sel_family_no
        cals.sel_fami_pat_no = sel_fami_pat_no
        cals.chi_edu_all_cal(Me)
    End Sub
End Class
