' Recomputes the university cost schedule for the education record behind child_edu_tbl5 each time
' its college-total box is validated. The handler saves pending edits, then reads the child's
' education row, the plan's base date, the yearly education growth percent and the child's
' family-structure row, all keyed by the family and pattern numbers in plan_sel_family_no and
' sel_fami_pat_no. It splits the entered total into a first-year and a later-year amount using an
' edu_mst row chosen by school type. It spreads those amounts over up to six years with compound
' growth and writes the year values and totals back through table adapters. Finally it passes the
' form to cals for the wider recalculation.
Imports System.Data.SqlServerCe
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the university total typed by the user; its Validated event below starts the whole
    ''' recalculation.
    ''' </summary>
    Friend WithEvents chi_edu_college_school_val5 As System.Windows.Forms.TextBox

    Private Sub chi_edu_college_school_val5_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles chi_edu_college_school_val5.Validated
        ' EndEdit and UpdateAll commit the bound row before any query runs, so the GetData calls
        ' below read the fields just edited rather than the stored ones.
        Me.Child_edu_tbl5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Dim child_col_tbl_dt As moneyDataSet.child_edu_tbl5DataTable
        Dim base_date_tbl_dt As moneyDataSet.fam_pat_tblDataTable
        Dim infmon_dt As moneyDataSet.increase_budget_pay_tblDataTable
        Dim fam_pat_dt As moneyDataSet.fam_stru_tblDataTable

        ' Every query is keyed by the same two numbers, parsed with CInt, which throws if either
        ' box is empty or not numeric. Only row 0 of each result is read, so each query must
        ' return at least one row.
        child_col_tbl_dt = Child_edu_tbl5TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        base_date_tbl_dt = Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' base_date is split on "/" as year, month, day; later steps compare and subtract these
        ' string parts as numbers through implicit conversion.
        Dim base_date_str() = Split(base_date_tbl_dt(0).base_date, "/")

        infmon_dt = Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' education_up_per is a yearly growth percentage; 2 gives a factor of 1.02 per year in the
        ' growth formulas below.
        Dim up_per = infmon_dt(0).education_up_per

        Dim first_money As Double
        Dim next_money As Double
        Dim dousa_sum_val As Double = 0

        ' child_edu_fs_no links the education row to the child's family-structure row, which is
        ' used here only for the birthday.
        fam_pat_dt = Fam_stru_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), child_col_tbl_dt(0).child_edu_fs_no)

        Dim colstr As String
        ' Builds the edu_mst key as "大学" plus the school type. Only 私立 with a non-empty study
        ' field adds that field; every other type, 国立 included, gives just "大学" plus the type.
        If child_col_tbl_dt(0).collenge_mno = "国立" Then
            colstr = "大学" & child_col_tbl_dt(0).collenge_mno
        Else
            If child_col_tbl_dt(0).collenge_mno = "私立" And child_col_tbl_dt(0).study_mno <> "" Then
                colstr = "大学" & child_col_tbl_dt(0).collenge_mno & child_col_tbl_dt(0).study_mno
            Else
                colstr = "大学" & child_col_tbl_dt(0).collenge_mno
            End If
        End If
        Dim edu_mdt As moneyDataSet.edu_mstDataTable = Edu_mstTableAdapter.GetData(colstr)
        Dim college_total As Double
        ' When the text is not a number, TryParse leaves college_total at 0, so every computed
        ' amount becomes 0 instead of raising an error.
        Double.TryParse(chi_edu_college_school_val5.Text, college_total)
        ' With no edu_mst row for the key, nothing further is computed or saved beyond the
        ' UpdateAll above.
        If edu_mdt.Rows.Count > 0 Then
            ' For 社会人 both amounts are zero, so every year value written later is zero as well.
            If child_col_tbl_dt(0).collenge_mno = "社会人" Then
                first_money = 0
                next_money = first_money
            Else
                If child_col_tbl_dt(0).sch_status_mno = "大学" = True Then
                    ' A student already past first year at university gets the total split evenly
                    ' over the remaining years, grade through school_age inclusive. With total
                    ' 3,000,000, school_age 4 and grade 2, three years remain, giving 1,000,000
                    ' each; a total of 1,000,001 gives Ceiling(333,333.67) = 333,334.
                    If child_col_tbl_dt(0).sch_status_grade <> 1 Then
                        ' If the grade is above the course length from edu_mst, both amounts stay
                        ' 0.
                        If edu_mdt(0).school_age >= child_col_tbl_dt(0).sch_status_grade Then
                            first_money = Math.Ceiling(college_total / (edu_mdt(0).school_age - child_col_tbl_dt(0).sch_status_grade + 1))
                            next_money = first_money
                        End If
                    Else
                        ' With 仕送り the allowance is added to every year before the total is split
                        ' by each year's share. With first 1,000,000, next 800,000, send 200,000
                        ' and school_age 4, the sum is 1,200,000 + 1,000,000 × 3 = 4,200,000, so a
                        ' total of 2,100,000 yields first 600,000 and next 500,000.
                        If child_col_tbl_dt(0).area_mno = "仕送り" Then
                            dousa_sum_val = edu_mdt(0).first_year_money + edu_mdt(0).send_money + (edu_mdt(0).next_year_money + edu_mdt(0).send_money) * (edu_mdt(0).school_age - 1)
                            first_money = Math.Ceiling(college_total * (edu_mdt(0).first_year_money + edu_mdt(0).send_money) / dousa_sum_val)
                            next_money = Math.Ceiling(college_total * (edu_mdt(0).next_year_money + edu_mdt(0).send_money) / dousa_sum_val)
                        Else
                            ' Without the allowance, with first 1,000,000, next 800,000 and
                            ' school_age 4, the sum is 3,400,000, so a total of 1,700,000 yields
                            ' first 500,000 and next 400,000.
                            dousa_sum_val = edu_mdt(0).first_year_money + edu_mdt(0).next_year_money * (edu_mdt(0).school_age - 1)
                            first_money = Math.Ceiling(college_total * edu_mdt(0).first_year_money / dousa_sum_val)
                            next_money = Math.Ceiling(college_total * edu_mdt(0).next_year_money / dousa_sum_val)
                        End If
                    End If
                Else
                    ' A child not yet at university, or with any other status, uses the same
                    ' proportional split as a first-year student.
                    If child_col_tbl_dt(0).area_mno = "仕送り" Then
                        dousa_sum_val = edu_mdt(0).first_year_money + edu_mdt(0).send_money + (edu_mdt(0).next_year_money + edu_mdt(0).send_money) * (edu_mdt(0).school_age - 1)
                        first_money = Math.Ceiling(college_total * (edu_mdt(0).first_year_money + edu_mdt(0).send_money) / dousa_sum_val)
                        next_money = Math.Ceiling(college_total * (edu_mdt(0).next_year_money + edu_mdt(0).send_money) / dousa_sum_val)
                    Else
                        dousa_sum_val = edu_mdt(0).first_year_money + edu_mdt(0).next_year_money * (edu_mdt(0).school_age - 1)
                        first_money = Math.Ceiling(college_total * edu_mdt(0).first_year_money / dousa_sum_val)
                        next_money = Math.Ceiling(college_total * edu_mdt(0).next_year_money / dousa_sum_val)
                    End If
                End If
            End If
            ' value_hash is the growth exponent. first_valN keeps year N's plain amount, and
            ' next_valN is that amount grown by (1 + up_per/100) raised to value_hash.
            Dim value_hash As Double = 0
            Dim first_val1 As Double = 0
            Dim first_val2 As Double = 0
            Dim first_val3 As Double = 0
            Dim first_val4 As Double = 0
            Dim first_val5 As Double = 0
            Dim first_val6 As Double = 0
            Dim next_val1 As Double = 0
            Dim next_val2 As Double = 0
            Dim next_val3 As Double = 0
            Dim next_val4 As Double = 0
            Dim next_val5 As Double = 0
            Dim next_val6 As Double = 0

            ' In each grade block, years before the current grade are zero, the current grade uses
            ' exponent 0, and each later year adds one. Years 3 and 4 need school_age of at least
            ' 3 and 4, and years 5 and 6 both need at least 6.
            If child_col_tbl_dt(0).sch_status_grade = 6 Then
                first_val1 = 0
                next_val1 = 0
                first_val2 = 0
                next_val2 = 0
                If edu_mdt(0).school_age >= 3 Then
                    first_val3 = 0
                    next_val3 = 0
                End If
                If edu_mdt(0).school_age >= 4 Then
                    first_val4 = 0
                    next_val4 = 0
                End If
                If edu_mdt(0).school_age >= 6 Then
                    first_val5 = 0
                    next_val5 = 0
                    value_hash = value_hash
                    first_val6 = next_money
                    next_val6 = (1 + up_per / 100) ^ value_hash * next_money
                End If
            End If

            If child_col_tbl_dt(0).sch_status_grade = 5 Then
                first_val1 = 0
                next_val1 = 0
                first_val2 = 0
                next_val2 = 0
                If edu_mdt(0).school_age >= 3 Then
                    first_val3 = 0
                    next_val3 = 0
                End If
                If edu_mdt(0).school_age >= 4 Then
                    first_val4 = 0
                    next_val4 = 0
                End If
                If edu_mdt(0).school_age >= 6 Then
                    value_hash = value_hash
                    first_val5 = next_money
                    next_val5 = (1 + up_per / 100) ^ value_hash * next_money
                    value_hash += 1
                    first_val6 = next_money
                    next_val6 = (1 + up_per / 100) ^ value_hash * next_money
                End If
            End If

            If child_col_tbl_dt(0).sch_status_grade = 4 Then
                first_val1 = 0
                next_val1 = 0
                first_val2 = 0
                next_val2 = 0
                If edu_mdt(0).school_age >= 3 Then
                    first_val3 = 0
                    next_val3 = 0
                End If
                If edu_mdt(0).school_age >= 4 Then
                    value_hash = value_hash
                    first_val4 = next_money
                    next_val4 = (1 + up_per / 100) ^ value_hash * next_money
                End If
                If edu_mdt(0).school_age >= 6 Then
                    value_hash += 1
                    first_val5 = next_money
                    next_val5 = (1 + up_per / 100) ^ value_hash * next_money
                    value_hash += 1
                    first_val6 = next_money
                    next_val6 = (1 + up_per / 100) ^ value_hash * next_money
                End If
            End If

            ' For example, at grade 3 with school_age 4, up_per 2 and next_money 500,000, years 1
            ' and 2 are 0, year 3 is 500,000, year 4 is 510,000, and years 5 and 6 stay 0.
            If child_col_tbl_dt(0).sch_status_grade = 3 Then
                first_val1 = 0
                next_val1 = 0
                first_val2 = 0
                next_val2 = 0
                If edu_mdt(0).school_age >= 3 Then
                    value_hash = value_hash
                    first_val3 = next_money
                    next_val3 = (1 + up_per / 100) ^ value_hash * next_money
                End If
                If edu_mdt(0).school_age >= 4 Then
                    value_hash += 1
                    first_val4 = next_money
                    next_val4 = (1 + up_per / 100) ^ value_hash * next_money
                End If
                If edu_mdt(0).school_age >= 6 Then
                    value_hash += 1
                    first_val5 = next_money
                    next_val5 = (1 + up_per / 100) ^ value_hash * next_money
                    value_hash += 1
                    first_val6 = next_money
                    next_val6 = (1 + up_per / 100) ^ value_hash * next_money
                End If
            End If

            If child_col_tbl_dt(0).sch_status_grade = 2 Then
                first_val1 = 0
                next_val1 = 0
                value_hash = value_hash
                first_val2 = next_money
                next_val2 = (1 + up_per / 100) ^ value_hash * next_money
                If edu_mdt(0).school_age >= 3 Then
                    value_hash += 1
                    first_val3 = next_money
                    next_val3 = (1 + up_per / 100) ^ value_hash * next_money
                End If
                If edu_mdt(0).school_age >= 4 Then
                    value_hash += 1
                    first_val4 = next_money
                    next_val4 = (1 + up_per / 100) ^ value_hash * next_money
                End If
                If edu_mdt(0).school_age >= 6 Then
                    value_hash += 1
                    first_val5 = next_money
                    next_val5 = (1 + up_per / 100) ^ value_hash * next_money
                    value_hash += 1
                    first_val6 = next_money
                    next_val6 = (1 + up_per / 100) ^ value_hash * next_money
                End If
            End If

            ' Grade 1 is the only grade block whose year 1 uses first_money; in the later years
            ' only next_money grows.
            If child_col_tbl_dt(0).sch_status_grade = 1 Then
                '1年生の場合、1年目は大学留学/第一年支出額、2年目は大学/第二年支出額　３年目は大学/第3年支出額・・でいいか。
                value_hash = value_hash
                first_val1 = first_money
                next_val1 = (1 + up_per / 100) ^ value_hash * first_money
                value_hash += 1
                first_val2 = next_money
                next_val2 = (1 + up_per / 100) ^ value_hash * next_money


                If edu_mdt(0).school_age >= 3 Then
                    value_hash += 1
                    first_val3 = next_money
                    next_val3 = (1 + up_per / 100) ^ value_hash * next_money
                End If
                If edu_mdt(0).school_age >= 4 Then
                    value_hash += 1
                    first_val4 = next_money
                    next_val4 = (1 + up_per / 100) ^ value_hash * next_money
                End If
                If edu_mdt(0).school_age >= 6 Then
                    value_hash += 1
                    first_val5 = next_money
                    next_val5 = (1 + up_per / 100) ^ value_hash * next_money
                    value_hash += 1
                    first_val6 = next_money
                    next_val6 = (1 + up_per / 100) ^ value_hash * next_money
                End If
            End If

            ' Pre-university statuses overwrite whatever a grade block set. Here the exponent
            ' starts at the number of years until university entry instead of 0.
            If child_col_tbl_dt(0).sch_status_mno = "" Or child_col_tbl_dt(0).sch_status_mno = "幼稚園" Or child_col_tbl_dt(0).sch_status_mno = "小学校" Or child_col_tbl_dt(0).sch_status_mno = "中学校" Or child_col_tbl_dt(0).sch_status_mno = "高校" Then
                Dim chi_t_date As Double
                ' With no birthday, chi_t_date starts from 0, so the exponent below becomes 19 or
                ' 20.
                If Not fam_pat_dt(0).Isfam_birthdayNull Then
                    Dim s_birthday = fam_pat_dt(0).fam_birthday
                    Dim birthday_date_str() = Split(s_birthday, "/")
                    ' The year difference is raised by one for birthdays from January through
                    ' April 1, which places the child in the earlier school-year cohort.
                    chi_t_date = base_date_str(0) - birthday_date_str(0)
                    If (birthday_date_str(1) = 4 And birthday_date_str(2) = 1) Or birthday_date_str(1) < 4 Then
                        chi_t_date += 1
                    End If
                End If
                ' A base date on or before April 1 falls in the previous school year, so the age
                ' is lowered by one.
                If (base_date_str(1) = 4 And base_date_str(2) = 1) Or base_date_str(1) < 4 Then
                    chi_t_date -= 1
                End If
                ' Example: a year difference of 10, birth month 6 and base month 5 give chi_t_date
                ' 10 and school_age 9, so year 1 grows by 1.02^9 when up_per is 2.
                Dim school_age As Double = 19 - chi_t_date

                value_hash = school_age
                first_val1 = first_money
                next_val1 = (1 + up_per / 100) ^ value_hash * first_money
                value_hash += 1
                first_val2 = next_money
                next_val2 = (1 + up_per / 100) ^ value_hash * next_money

                If edu_mdt(0).school_age >= 3 Then
                    value_hash += 1
                    first_val3 = next_money
                    next_val3 = (1 + up_per / 100) ^ value_hash * next_money
                End If
                If edu_mdt(0).school_age >= 4 Then
                    value_hash += 1
                    first_val4 = next_money
                    next_val4 = (1 + up_per / 100) ^ value_hash * next_money
                End If
                If edu_mdt(0).school_age >= 6 Then
                    value_hash += 1
                    first_val5 = next_money
                    next_val5 = (1 + up_per / 100) ^ value_hash * next_money
                    value_hash += 1
                    first_val6 = next_money
                    next_val6 = (1 + up_per / 100) ^ value_hash * next_money
                End If
            End If

            ' Writes all twelve year values to the child_edu_tbl row that has this record's
            ' child_edu_no.
            Child_edu_tblTableAdapter.uni_val_up(first_val1, first_val2, first_val3, first_val4, first_val5, first_val6, next_val1, next_val2, next_val3, next_val4, next_val5, next_val6, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), child_col_tbl_dt(0).child_edu_no)

            Dim child_col5_tbl_dt As moneyDataSet.child_edu_tblDataTable
            ' Rereads the rows with third key 5 so the totals reflect the values just written.
            child_col5_tbl_dt = Child_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 5)

            Dim all_val As Double
            Dim all_upval As Double
            If child_col5_tbl_dt.Rows.Count > 0 Then
                ' Each pass replaces all_val and all_upval, so after the loop they hold the last
                ' row's sums; with no rows, both stay 0.
                For iin As Integer = 0 To child_col5_tbl_dt.Rows.Count - 1
                    all_val = child_col5_tbl_dt(iin).kind_school_val + child_col5_tbl_dt(iin).ele_school_val + child_col5_tbl_dt(iin).mid_school_val + child_col5_tbl_dt(iin).high_school_val + child_col5_tbl_dt(iin).univ_school_val
                    ' The grown total is rounded to a whole number with halves away from zero, so
                    ' 1,234.5 becomes 1,235.
                    all_upval = Math.Round(child_col5_tbl_dt(iin).kind1_upval + child_col5_tbl_dt(iin).kind2_upval + child_col5_tbl_dt(iin).kind3_upval + child_col5_tbl_dt(iin).kind4_upval + child_col5_tbl_dt(iin).kind5_upval + child_col5_tbl_dt(iin).kind6_upval + child_col5_tbl_dt(iin).ele1_upval + child_col5_tbl_dt(iin).ele2_upval + child_col5_tbl_dt(iin).ele3_upval + child_col5_tbl_dt(iin).ele4_upval + child_col5_tbl_dt(iin).ele5_upval + child_col5_tbl_dt(iin).ele6_upval + child_col5_tbl_dt(iin).mid1_upval + child_col5_tbl_dt(iin).mid2_upval + child_col5_tbl_dt(iin).mid3_upval + child_col5_tbl_dt(iin).high1_upval + child_col5_tbl_dt(iin).high2_upval + child_col5_tbl_dt(iin).high3_upval + child_col5_tbl_dt(iin).uni1_upval + child_col5_tbl_dt(iin).uni2_upval + child_col5_tbl_dt(iin).uni3_upval + child_col5_tbl_dt(iin).uni4_upval + child_col5_tbl_dt(iin).uni5_upval + child_col5_tbl_dt(iin).uni6_upval, 0, MidpointRounding.AwayFromZero)


                Next
            End If
            chi_edu_all_val_label5.Text = all_val
            chi_edu_all_upval_label5.Text = all_upval
            Child_edu_tblTableAdapter.all_val_up(all_val, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), child_col_tbl_dt(0).child_edu_no)
            Child_edu_tblTableAdapter.upall_val_up(all_upval, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), child_col_tbl_dt(0).child_edu_no)
            ' cals receives the two selection controls themselves, not their text, before
            ' chi_edu_all_cal runs on this form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.chi_edu_all_cal(Me)
        End If
    End Sub
End Class
