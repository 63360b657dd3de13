' When either of two middle-school cost boxes is validated, its handler saves the edit, splits the
' typed total into per-year amounts for the three middle-school years, and grows each year by a
' yearly education increase rate. The split depends on the child's school status and grade from
' the matching eme_chi_edu_tbl3 table, the cost shape on an edu_mst row, the rate on
' increase_budget_pay_tbl and the base date on fam_pat_tbl. Six values are written with
' mid_val_up, then the child's totals are reread, shown in two labels and saved, and
' cals.maininc_chi_edu_all_cal runs last. The two handlers differ only in their box, binding
' source, table adapter, labels and the fixed number used when rereading totals.
Imports Microsoft.Office.Interop

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each box drives its own Validated handler below, and its text is read as one total amount
    ''' for all middle-school years.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_mid_school_val8 As System.Windows.Forms.TextBox
    Friend WithEvents maininc_chi_edu_mid_school_val7 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Every lookup uses the family and pattern numbers from plan_sel_family_no and sel_fami_pat_no
    ''' converted with CInt, so non-numeric text there throws before anything is computed.
    ''' </summary>
    Private Sub maininc_chi_edu_mid_school_val7_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_mid_school_val7.Validated

        ' Committing the pending edit and saving the whole dataset first means the rows reread
        ' below already hold the value just typed.
        Eme_chi_edu_tbl3_7BindingSource.EndEdit()
        TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim input_val As Double
        ' A failed parse is ignored and leaves input_val at 0, so every derived amount becomes 0
        ' instead of raising an error.
        Double.TryParse(Me.maininc_chi_edu_mid_school_val7.Text, input_val)

        Dim eme_chi_edu_tbl3dt As moneyDataSet.eme_chi_edu_tbl3_7DataTable
        Dim fam_pat_tbldr As moneyDataSet.fam_pat_tblDataTable
        Dim increase_budget_pay_tbldt As moneyDataSet.increase_budget_pay_tblDataTable
        Dim fam_stru_tbldt As moneyDataSet.fam_stru_tblDataTable
        Dim edu_mstdt As moneyDataSet.edu_mstDataTable
        Dim eme_chi_edu_tbldt As moneyDataSet.eme_chi_edu_tblDataTable
        Dim all_pri_sch_exp As Double
        Dim next_pri_sch_exp As Double
        Dim base_day As String()
        Dim per As Decimal
        Dim grade As Double

        ' Each (0) index below assumes its query returned at least one row; an empty result
        ' throws.
        eme_chi_edu_tbl3dt = Eme_chi_edu_tbl3_7TableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        fam_pat_tbldr = Fam_pat_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        ' base_date is split on "/" into year, month and day parts, which are used later to work
        ' out the child's grade at the base date.
        base_day = Split(fam_pat_tbldr(0).base_date, "/")

        increase_budget_pay_tbldt = Increase_budget_pay_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        ' education_up_per is a percentage: a value of 3 makes each later year's grown amount 1.03
        ' times the year before.
        per = increase_budget_pay_tbldt(0).education_up_per
        ' child_edu_fs_no picks this child's family-structure row, whose birthday may be needed
        ' further down.
        fam_stru_tbldt = Fam_stru_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), eme_chi_edu_tbl3dt(0).child_edu_fs_no)

        ' The master key is the literal prefix joined with mid_school_mno; if no master row
        ' matches, the whole calculation and every save below is skipped.
        Dim pri_school_name As String = "中学校" & eme_chi_edu_tbl3dt(0).mid_school_mno
        edu_mstdt = Edu_mstTableAdapter.GetData(pri_school_name)

        Dim grade_1st_val, grade_2nd_val, grade_3rd_val, grade_4th_val, grade_5th_val, grade_6th_val, val_arr As Double
        Dim all_val As Double
        Dim upall_val As Double
        Dim per_math As Double

        If edu_mstdt.Rows.Count > 0 Then
            If eme_chi_edu_tbl3dt(0).sch_status_mno = "中学校" Then
                ' Already in middle school past the first year, the total is spread evenly over
                ' the years left, school_age - grade + 1, rounded up. With school_age 3, grade 2
                ' and input 100000, each of the two remaining years gets 50000.
                If eme_chi_edu_tbl3dt(0).sch_status_grade <> 1 Then
                    all_pri_sch_exp = Math.Ceiling(input_val / CDbl(edu_mstdt(0).school_age - eme_chi_edu_tbl3dt(0).sch_status_grade + 1))
                    next_pri_sch_exp = all_pri_sch_exp
                Else
                    ' In the first year the total is split in proportion to the master's
                    ' first-year and later-year amounts. With first_year_money 150,
                    ' next_year_money 100 and school_age 3, val_arr is 350, so 350000 gives 150000
                    ' for the first year and 100000 for each later one; both are rounded up, so
                    ' their sum can slightly exceed the input.
                    val_arr = CDbl(edu_mstdt(0).first_year_money + edu_mstdt(0).next_year_money * (edu_mstdt(0).school_age - 1))
                    all_pri_sch_exp = Math.Ceiling(input_val * CDbl(edu_mstdt(0).first_year_money) / val_arr)
                    next_pri_sch_exp = Math.Ceiling(input_val * CDbl(edu_mstdt(0).next_year_money) / val_arr)
                End If
            ElseIf eme_chi_edu_tbl3dt(0).sch_status_mno = "大学" Or eme_chi_edu_tbl3dt(0).sch_status_mno = "高校" Then
                ' High-school or university status leaves nothing to spend on middle school, so
                ' both per-year amounts are 0.
                all_pri_sch_exp = 0
                next_pri_sch_exp = all_pri_sch_exp
            Else
                ' Any other status, including empty, kindergarten or elementary, uses the same
                ' proportional split as a first-year middle-school student.
                val_arr = CDbl(edu_mstdt(0).first_year_money + edu_mstdt(0).next_year_money * (edu_mstdt(0).school_age - 1))
                all_pri_sch_exp = Math.Ceiling(input_val * CDbl(edu_mstdt(0).first_year_money) / val_arr)
                next_pri_sch_exp = Math.Ceiling(input_val * CDbl(edu_mstdt(0).next_year_money) / val_arr)
            End If

            ' per_math is the exponent of the increase factor; each block below raises it by one
            ' per later year.
            per_math = 0

            ' grade_3rd_val, grade_2nd_val and grade_1st_val hold the plain amounts for the first,
            ' second and third middle-school years, in the order mid_val_up receives them;
            ' grade_6th_val, grade_5th_val and grade_4th_val hold the same years multiplied by (1
            ' + per / 100) ^ per_math. In grade 3 only the last year remains, so the earlier years
            ' are 0 and the exponent is 0.
            If eme_chi_edu_tbl3dt(0).sch_status_grade = 3 Then

                grade_3rd_val = 0
                grade_6th_val = 0
                grade_2nd_val = 0
                grade_5th_val = 0

                per_math = per_math

                grade_1st_val = next_pri_sch_exp
                grade_4th_val = (1 + per / 100) ^ per_math * next_pri_sch_exp

            End If

            ' In grade 2 the first year is 0, the second uses exponent 0 and the third exponent 1;
            ' with per 3 and 50000 per year, the third grown value is 51500.
            If eme_chi_edu_tbl3dt(0).sch_status_grade = 2 Then

                grade_3rd_val = 0
                grade_6th_val = 0

                per_math = per_math

                grade_2nd_val = next_pri_sch_exp
                grade_5th_val = (1 + per / 100) ^ per_math * next_pri_sch_exp

                per_math = per_math + 1

                grade_1st_val = next_pri_sch_exp
                grade_4th_val = (1 + per / 100) ^ per_math * next_pri_sch_exp

            End If

            ' In grade 1 all three years are filled, the first year taking the first-year amount,
            ' with exponents 0, 1 and 2.
            If eme_chi_edu_tbl3dt(0).sch_status_grade = 1 Then

                per_math = per_math

                grade_3rd_val = all_pri_sch_exp
                grade_6th_val = (1 + per / 100) ^ per_math * all_pri_sch_exp

                per_math = per_math + 1

                grade_2nd_val = next_pri_sch_exp
                grade_5th_val = (1 + per / 100) ^ per_math * next_pri_sch_exp

                per_math = per_math + 1

                grade_1st_val = next_pri_sch_exp
                grade_4th_val = (1 + per / 100) ^ per_math * next_pri_sch_exp

            End If

            ' For empty, kindergarten or elementary status this block runs after the grade blocks
            ' and overwrites all six values, with exponents starting at 13 minus a grade computed
            ' from the dates.
            If eme_chi_edu_tbl3dt(0).sch_status_mno = "" Or eme_chi_edu_tbl3dt(0).sch_status_mno = "幼稚園" Or eme_chi_edu_tbl3dt(0).sch_status_mno = "小学校" Then

                ' grade starts as base year minus birth year; a birth month below 4, or month 4
                ' day 1, adds one. And binds tighter than Or, so the test is (month = 4 And day =
                ' 1) Or month < 4, with the string parts converted to numbers implicitly. A null
                ' birthday leaves grade at 0.
                If Not fam_stru_tbldt(0).Isfam_birthdayNull Then

                    Dim bir_day As String = fam_stru_tbldt(0).fam_birthday
                    Dim bir_day_arr() As String = Split(bir_day, "/")
                    grade = base_day(0) - bir_day_arr(0)
                    If bir_day_arr(1) = 4 And bir_day_arr(2) = 1 Or bir_day_arr(1) < 4 Then
                        grade = grade + 1
                    End If
                End If

                ' The same cutoff applied to the base date subtracts one.
                If base_day(1) = 4 And base_day(2) = 1 Or base_day(1) < 4 Then
                    grade = grade - 1
                End If

                ' Example: base year minus birth year of 6 with neither adjustment gives grade 6
                ' and count 7, so the three years grow by powers 7, 8 and 9; a null birthday with
                ' no base-date adjustment gives count 13.
                Dim count As Integer = 13 - grade

                per_math = count

                grade_3rd_val = all_pri_sch_exp
                grade_6th_val = (1 + per / 100) ^ per_math * all_pri_sch_exp

                per_math = per_math + 1

                grade_2nd_val = next_pri_sch_exp
                grade_5th_val = (1 + per / 100) ^ per_math * next_pri_sch_exp

                per_math = per_math + 1

                grade_1st_val = next_pri_sch_exp
                grade_4th_val = (1 + per / 100) ^ per_math * next_pri_sch_exp

            End If

            ' Family and pattern go in as text here, unlike the CInt conversions used for the
            ' reads above.
            Eme_chi_edu_tblTableAdapter.mid_val_up(grade_3rd_val, grade_2nd_val, grade_1st_val, grade_6th_val, grade_5th_val, grade_4th_val, Me.plan_sel_family_no.Text, Me.sel_fami_pat_no.Text, eme_chi_edu_tbl3dt(0).emergency_pat_no, eme_chi_edu_tbl3dt(0).child_edu_no)
            ' Rereading with fixed arguments 7 and 3 makes the totals below include the values
            ' just written.
            eme_chi_edu_tbldt = Eme_chi_edu_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), 7, 3)

            If eme_chi_edu_tbldt.Rows.Count > 0 Then
                ' all_val adds the five school-stage amounts, and upall_val adds all 24 grown
                ' per-year amounts and rounds to a whole number with halves away from zero, so
                ' 12.5 becomes 13. Each pass overwrites both, so afterwards they hold the last
                ' row's figures, or 0 when no rows came back.
                For row_sum = 0 To eme_chi_edu_tbldt.Rows.Count - 1
                    all_val = eme_chi_edu_tbldt(row_sum).kind_school_val + eme_chi_edu_tbldt(row_sum).ele_school_val + eme_chi_edu_tbldt(row_sum).mid_school_val + eme_chi_edu_tbldt(row_sum).high_school_val + eme_chi_edu_tbldt(row_sum).univ_school_val
                    upall_val = Math.Round(eme_chi_edu_tbldt(row_sum).kind1_upval + eme_chi_edu_tbldt(row_sum).kind2_upval + eme_chi_edu_tbldt(row_sum).kind3_upval + eme_chi_edu_tbldt(row_sum).kind4_upval + eme_chi_edu_tbldt(row_sum).kind5_upval + eme_chi_edu_tbldt(row_sum).kind6_upval + eme_chi_edu_tbldt(row_sum).ele1_upval + eme_chi_edu_tbldt(row_sum).ele2_upval + eme_chi_edu_tbldt(row_sum).ele3_upval + eme_chi_edu_tbldt(row_sum).ele4_upval + eme_chi_edu_tbldt(row_sum).ele5_upval + eme_chi_edu_tbldt(row_sum).ele6_upval + eme_chi_edu_tbldt(row_sum).mid1_upval + eme_chi_edu_tbldt(row_sum).mid2_upval + eme_chi_edu_tbldt(row_sum).mid3_upval + eme_chi_edu_tbldt(row_sum).high1_upval + eme_chi_edu_tbldt(row_sum).high2_upval + eme_chi_edu_tbldt(row_sum).high3_upval + eme_chi_edu_tbldt(row_sum).uni1_upval + eme_chi_edu_tbldt(row_sum).uni2_upval + eme_chi_edu_tbldt(row_sum).uni3_upval + eme_chi_edu_tbldt(row_sum).uni4_upval + eme_chi_edu_tbldt(row_sum).uni5_upval + eme_chi_edu_tbldt(row_sum).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' The same totals shown here are then saved for this child with all_val_up and
            ' upall_val_up.
            Me.maininc_chi_edu_all_val_label7.Text = all_val
            Me.maininc_chi_edu_all_upval_label7.Text = upall_val
            Eme_chi_edu_tblTableAdapter.all_val_up(all_val, Me.plan_sel_family_no.Text, Me.sel_fami_pat_no.Text, eme_chi_edu_tbl3dt(0).emergency_pat_no, eme_chi_edu_tbl3dt(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(upall_val, Me.plan_sel_family_no.Text, Me.sel_fami_pat_no.Text, eme_chi_edu_tbl3dt(0).emergency_pat_no, eme_chi_edu_tbl3dt(0).child_edu_no)

            ' cals receives this form's family and pattern boxes before maininc_chi_edu_all_cal is
            ' called with the form; that call comes after every value for this child has been
            ' saved.
            cals.plan_sel_family_no = Me.plan_sel_family_no
            cals.sel_fami_pat_no = Me.sel_fami_pat_no
            cals.maininc_chi_edu_all_cal(Me)

        End If
    End Sub

    ''' <summary>
    ''' Same steps as the set-7 handler, but bound to the set-8 box, binding source, table adapter
    ''' and labels.
    ''' </summary>
    Private Sub maininc_chi_edu_mid_school_val8_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_mid_school_val8.Validated

        ' As above, saving first lets the eme_chi_edu_tbl3_8 read below see the typed value.
        Eme_chi_edu_tbl3_8BindingSource.EndEdit()
        TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim input_val As Double
        ' Unparseable text again leaves input_val at 0.
        Double.TryParse(Me.maininc_chi_edu_mid_school_val8.Text, input_val)

        Dim eme_chi_edu_tbl3dt As moneyDataSet.eme_chi_edu_tbl3_8DataTable
        Dim fam_pat_tbldr As moneyDataSet.fam_pat_tblDataTable
        Dim increase_budget_pay_tbldt As moneyDataSet.increase_budget_pay_tblDataTable
        Dim fam_stru_tbldt As moneyDataSet.fam_stru_tblDataTable
        Dim edu_mstdt As moneyDataSet.edu_mstDataTable
        Dim eme_chi_edu_tbldt As moneyDataSet.eme_chi_edu_tblDataTable
        Dim all_pri_sch_exp As Double
        Dim next_pri_sch_exp As Double
        Dim base_day As String()
        Dim per As Decimal
        Dim grade As Double

        ' These reads throw when a table has no row for the selected family and pattern.
        eme_chi_edu_tbl3dt = Eme_chi_edu_tbl3_8TableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        fam_pat_tbldr = Fam_pat_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        base_day = Split(fam_pat_tbldr(0).base_date, "/")

        increase_budget_pay_tbldt = Increase_budget_pay_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        per = increase_budget_pay_tbldt(0).education_up_per
        fam_stru_tbldt = Fam_stru_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), eme_chi_edu_tbl3dt(0).child_edu_fs_no)

        Dim pri_school_name As String = "中学校" & eme_chi_edu_tbl3dt(0).mid_school_mno
        ' No matching master row means nothing below runs and nothing is saved.
        edu_mstdt = Edu_mstTableAdapter.GetData(pri_school_name)

        Dim grade_1st_val, grade_2nd_val, grade_3rd_val, grade_4th_val, grade_5th_val, grade_6th_val, val_arr As Double
        Dim all_val As Double
        Dim upall_val As Double
        Dim per_math As Double

        If edu_mstdt.Rows.Count > 0 Then
            If eme_chi_edu_tbl3dt(0).sch_status_mno = "中学校" Then
                If eme_chi_edu_tbl3dt(0).sch_status_grade <> 1 Then
                    ' With school_age 3 and grade 3, one year remains, so the whole input, say
                    ' 80000, becomes both amounts.
                    all_pri_sch_exp = Math.Ceiling(input_val / CDbl(edu_mstdt(0).school_age - eme_chi_edu_tbl3dt(0).sch_status_grade + 1))
                    next_pri_sch_exp = all_pri_sch_exp
                Else
                    ' Proportional split: the first year gets input × first_year_money / val_arr,
                    ' each later year input × next_year_money / val_arr, both rounded up.
                    val_arr = CDbl(edu_mstdt(0).first_year_money + edu_mstdt(0).next_year_money * (edu_mstdt(0).school_age - 1))
                    all_pri_sch_exp = Math.Ceiling(input_val * CDbl(edu_mstdt(0).first_year_money) / val_arr)
                    next_pri_sch_exp = Math.Ceiling(input_val * CDbl(edu_mstdt(0).next_year_money) / val_arr)
                End If
            ElseIf eme_chi_edu_tbl3dt(0).sch_status_mno = "大学" Or eme_chi_edu_tbl3dt(0).sch_status_mno = "高校" Then
                all_pri_sch_exp = 0
                next_pri_sch_exp = all_pri_sch_exp
            Else
                val_arr = CDbl(edu_mstdt(0).first_year_money + edu_mstdt(0).next_year_money * (edu_mstdt(0).school_age - 1))
                all_pri_sch_exp = Math.Ceiling(input_val * CDbl(edu_mstdt(0).first_year_money) / val_arr)
                next_pri_sch_exp = Math.Ceiling(input_val * CDbl(edu_mstdt(0).next_year_money) / val_arr)
            End If

            per_math = 0

            ' These blocks fill the six values exactly as in the set-7 handler, keyed on
            ' sch_status_grade 3, 2 or 1.
            If eme_chi_edu_tbl3dt(0).sch_status_grade = 3 Then

                grade_3rd_val = 0
                grade_6th_val = 0
                grade_2nd_val = 0
                grade_5th_val = 0

                per_math = per_math

                grade_1st_val = next_pri_sch_exp
                grade_4th_val = (1 + per / 100) ^ per_math * next_pri_sch_exp

            End If

            If eme_chi_edu_tbl3dt(0).sch_status_grade = 2 Then

                grade_3rd_val = 0
                grade_6th_val = 0

                per_math = per_math

                grade_2nd_val = next_pri_sch_exp
                grade_5th_val = (1 + per / 100) ^ per_math * next_pri_sch_exp

                per_math = per_math + 1

                grade_1st_val = next_pri_sch_exp
                grade_4th_val = (1 + per / 100) ^ per_math * next_pri_sch_exp

            End If

            If eme_chi_edu_tbl3dt(0).sch_status_grade = 1 Then

                per_math = per_math

                grade_3rd_val = all_pri_sch_exp
                grade_6th_val = (1 + per / 100) ^ per_math * all_pri_sch_exp

                per_math = per_math + 1

                grade_2nd_val = next_pri_sch_exp
                grade_5th_val = (1 + per / 100) ^ per_math * next_pri_sch_exp

                per_math = per_math + 1

                grade_1st_val = next_pri_sch_exp
                grade_4th_val = (1 + per / 100) ^ per_math * next_pri_sch_exp

            End If

            ' This block overwrites the grade blocks' results for empty, kindergarten or
            ' elementary status.
            If eme_chi_edu_tbl3dt(0).sch_status_mno = "" Or eme_chi_edu_tbl3dt(0).sch_status_mno = "幼稚園" Or eme_chi_edu_tbl3dt(0).sch_status_mno = "小学校" Then

                If Not fam_stru_tbldt(0).Isfam_birthdayNull Then

                    Dim bir_day As String = fam_stru_tbldt(0).fam_birthday
                    Dim bir_day_arr() As String = Split(bir_day, "/")
                    ' A birth month of 2 adds one here, and a base month of 2 subtracts one below,
                    ' so the two adjustments can cancel.
                    grade = base_day(0) - bir_day_arr(0)
                    If bir_day_arr(1) = 4 And bir_day_arr(2) = 1 Or bir_day_arr(1) < 4 Then
                        grade = grade + 1
                    End If
                End If

                If base_day(1) = 4 And base_day(2) = 1 Or base_day(1) < 4 Then
                    grade = grade - 1
                End If

                ' A larger count means larger exponents, so a younger child's amounts grow more.
                Dim count As Integer = 13 - grade

                per_math = count

                grade_3rd_val = all_pri_sch_exp
                grade_6th_val = (1 + per / 100) ^ per_math * all_pri_sch_exp

                per_math = per_math + 1

                grade_2nd_val = next_pri_sch_exp
                grade_5th_val = (1 + per / 100) ^ per_math * next_pri_sch_exp

                per_math = per_math + 1

                grade_1st_val = next_pri_sch_exp
                grade_4th_val = (1 + per / 100) ^ per_math * next_pri_sch_exp

            End If

            ' Saves the six amounts under this row's emergency_pat_no and child_edu_no.
            Eme_chi_edu_tblTableAdapter.mid_val_up(grade_3rd_val, grade_2nd_val, grade_1st_val, grade_6th_val, grade_5th_val, grade_4th_val, Me.plan_sel_family_no.Text, Me.sel_fami_pat_no.Text, eme_chi_edu_tbl3dt(0).emergency_pat_no, eme_chi_edu_tbl3dt(0).child_edu_no)
            ' Fixed arguments 8 and 3 select the rows reread for the totals.
            eme_chi_edu_tbldt = Eme_chi_edu_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), 8, 3)
            If eme_chi_edu_tbldt.Rows.Count > 0 Then
                ' As above, only the last row's sums survive the loop.
                For row_sum = 0 To eme_chi_edu_tbldt.Rows.Count - 1
                    all_val = eme_chi_edu_tbldt(row_sum).kind_school_val + eme_chi_edu_tbldt(row_sum).ele_school_val + eme_chi_edu_tbldt(row_sum).mid_school_val + eme_chi_edu_tbldt(row_sum).high_school_val + eme_chi_edu_tbldt(row_sum).univ_school_val
                    upall_val = Math.Round(eme_chi_edu_tbldt(row_sum).kind1_upval + eme_chi_edu_tbldt(row_sum).kind2_upval + eme_chi_edu_tbldt(row_sum).kind3_upval + eme_chi_edu_tbldt(row_sum).kind4_upval + eme_chi_edu_tbldt(row_sum).kind5_upval + eme_chi_edu_tbldt(row_sum).kind6_upval + eme_chi_edu_tbldt(row_sum).ele1_upval + eme_chi_edu_tbldt(row_sum).ele2_upval + eme_chi_edu_tbldt(row_sum).ele3_upval + eme_chi_edu_tbldt(row_sum).ele4_upval + eme_chi_edu_tbldt(row_sum).ele5_upval + eme_chi_edu_tbldt(row_sum).ele6_upval + eme_chi_edu_tbldt(row_sum).mid1_upval + eme_chi_edu_tbldt(row_sum).mid2_upval + eme_chi_edu_tbldt(row_sum).mid3_upval + eme_chi_edu_tbldt(row_sum).high1_upval + eme_chi_edu_tbldt(row_sum).high2_upval + eme_chi_edu_tbldt(row_sum).high3_upval + eme_chi_edu_tbldt(row_sum).uni1_upval + eme_chi_edu_tbldt(row_sum).uni2_upval + eme_chi_edu_tbldt(row_sum).uni3_upval + eme_chi_edu_tbldt(row_sum).uni4_upval + eme_chi_edu_tbldt(row_sum).uni5_upval + eme_chi_edu_tbldt(row_sum).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' The labels and the saved totals use the same two values.
            Me.maininc_chi_edu_all_val_label8.Text = all_val
            Me.maininc_chi_edu_all_upval_label8.Text = upall_val
            Eme_chi_edu_tblTableAdapter.all_val_up(all_val, Me.plan_sel_family_no.Text, Me.sel_fami_pat_no.Text, eme_chi_edu_tbl3dt(0).emergency_pat_no, eme_chi_edu_tbl3dt(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(upall_val, Me.plan_sel_family_no.Text, Me.sel_fami_pat_no.Text, eme_chi_edu_tbl3dt(0).emergency_pat_no, eme_chi_edu_tbl3dt(0).child_edu_no)

            ' The recalculation runs last, after both totals for this child are saved.
            cals.plan_sel_family_no = Me.plan_sel_family_no
            cals.sel_fami_pat_no = Me.sel_fami_pat_no
            cals.maininc_chi_edu_all_cal(Me)

        End If
    End Sub

End Class
