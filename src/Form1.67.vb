' When the year-8 high-school cost box loses focus, the input is saved, split into per-year
' high-school amounts and written back. The total is split using the school master's first-year
' and later-year fees, or divided evenly over the remaining years. Each year's amount is then
' grown by the plan's education increase rate, compounded per year. The plan's education totals
' are then re-summed and shown, and the shared calculator is run. Every lookup reads row 0, so the
' plan, pattern, child, rate and school rows must exist.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents subeme_chi_edu_high_school_val8 As System.Windows.Forms.TextBox

    Private Sub subeme_chi_edu_high_school_val8_Validated(sender As Object, e As EventArgs) Handles subeme_chi_edu_high_school_val8.Validated
        ' Pending edits are committed and saved first so the GetData queries below see the new
        ' value.
        Me.Eme_chi_edu_tbl2_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim emedt2 As moneyDataSet.eme_chi_edu_tbl2_8DataTable
        emedt2 = Me.Eme_chi_edu_tbl2_8TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim pat_datatable As moneyDataSet.fam_pat_tblDataTable
        pat_datatable = Me.Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim sys_year As Double
        ' The base date is read as year/month/day: index 0 is the year, 1 the month, 2 the day.
        Dim sys_date = Split(pat_datatable.Item(0).base_date, "/")
        Dim increase_budget_datatable As moneyDataSet.increase_budget_pay_tblDataTable
        increase_budget_datatable = Me.Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim wage_up_per As Decimal
        wage_up_per = increase_budget_datatable.Item(0).education_up_per
        Dim famstrdatatable As moneyDataSet.fam_stru_tblDataTable
        ' The child's family-structure row is found through the education row's child_edu_fs_no
        ' and gives the birthday used for preschool-age children.
        famstrdatatable = Me.Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, emedt2.Item(0).child_edu_fs_no)
        Dim first_high_val, second_high_val, first_allyear_val As Double
        Dim input_val As Double
        ' Text that does not parse leaves input_val at 0, so every derived amount becomes 0.
        Double.TryParse(subeme_chi_edu_high_school_val8.Text, input_val)
        Dim high_school_name = "高校" & emedt2.Item(0).high_school_mno
        Dim fstrdatatable As moneyDataSet.edu_mstDataTable = Me.Edu_mstTableAdapter.GetData(high_school_name)
        ' With no master row for this high-school code, nothing is recalculated or stored beyond
        ' the earlier UpdateAll.
        If fstrdatatable.Rows.Count > 0 Then
            If emedt2.Item(0).sch_status_mno = "高校" Then
                If emedt2.Item(0).sch_status_grade <> 1 Then
                    ' A child already past first year gets an even split over the remaining years,
                    ' rounded up. With school_age 3 and grade 2, 100000 gives 50000 per year.
                    first_high_val = Math.Ceiling(input_val / CDbl(fstrdatatable.Item(0).school_age - emedt2.Item(0).sch_status_grade + 1))
                    second_high_val = first_high_val
                Else
                    ' Fees are weighted by the master's first-year and later-year money. With
                    ' first 300, next 200 and school_age 3 the weight total is 700, so 70000
                    ' splits into 30000 and 20000.
                    first_allyear_val = CDbl(fstrdatatable.Item(0).first_year_money + fstrdatatable.Item(0).next_year_money * (fstrdatatable.Item(0).school_age - 1))
                    first_high_val = Math.Ceiling(input_val * CDbl(fstrdatatable.Item(0).first_year_money) / first_allyear_val)
                    second_high_val = Math.Ceiling(input_val * CDbl(fstrdatatable.Item(0).next_year_money) / first_allyear_val)
                End If
            ElseIf emedt2.Item(0).sch_status_mno = "大学" Then
                ' Once the child is at university, every high-school year is set to 0.
                first_high_val = 0
                second_high_val = first_high_val
            Else
                first_allyear_val = CDbl(fstrdatatable.Item(0).first_year_money + fstrdatatable.Item(0).next_year_money * (fstrdatatable.Item(0).school_age - 1))
                first_high_val = Math.Ceiling(input_val * CDbl(fstrdatatable.Item(0).first_year_money) / first_allyear_val)
                second_high_val = Math.Ceiling(input_val * CDbl(fstrdatatable.Item(0).next_year_money) / first_allyear_val)
            End If
            Dim school_year As Double = 0
            Dim high_three_val, high_three_upval, high_two_val, high_two_upval, high_one_val, high_one_upval As Double
            ' Grade 3 fills only high_three, with exponent 0 so its grown value equals the base
            ' value.
            If emedt2.Item(0).sch_status_grade = 3 Then
                high_two_val = 0
                high_two_upval = 0
                high_one_val = 0
                high_one_upval = 0
                school_year = school_year

                high_three_val = second_high_val
                high_three_upval = (1 + wage_up_per / 100) ^ school_year * second_high_val
            End If
            ' Grade 2 starts growth at exponent 0 for high_one and 1 for high_three. With a 2
            ' percent rate, 20000 becomes 20400.
            If emedt2.Item(0).sch_status_grade = 2 Then
                high_two_val = 0
                high_two_upval = 0
                school_year = school_year
                high_one_val = second_high_val
                high_one_upval = (1 + wage_up_per / 100) ^ school_year * second_high_val
                school_year = school_year + 1
                high_three_val = second_high_val
                high_three_upval = (1 + wage_up_per / 100) ^ school_year * second_high_val
            End If
            ' Grade 1 uses the first-year share for high_two and later-year shares for the next
            ' two, at exponents 0, 1 and 2.
            If emedt2.Item(0).sch_status_grade = 1 Then
                school_year = school_year
                high_two_val = first_high_val
                high_two_upval = (1 + wage_up_per / 100) ^ school_year * first_high_val
                school_year = school_year + 1
                high_one_val = second_high_val
                high_one_upval = (1 + wage_up_per / 100) ^ school_year * second_high_val
                school_year = school_year + 1
                high_three_val = second_high_val
                high_three_upval = (1 + wage_up_per / 100) ^ school_year * second_high_val
            End If
            ' For an empty status and the three pre-high-school statuses, this block overwrites
            ' all six values, so growth starts from the years left until high school.
            If emedt2.Item(0).sch_status_mno = "" Or emedt2.Item(0).sch_status_mno = "幼稚園" Or emedt2.Item(0).sch_status_mno = "小学校" Or emedt2.Item(0).sch_status_mno = "中学校" Then
                If Not famstrdatatable.Item(0).Isfam_birthdayNull Then
                    Dim Birth_date = Split(famstrdatatable.Item(0).fam_birthday, "/")
                    sys_year = sys_date(0) - Birth_date(0)
                    ' And binds tighter than Or, so a birthday on April 1 or in January to March
                    ' adds one year to the difference.
                    If Birth_date(1) = 4 And Birth_date(2) = 1 Or Birth_date(1) < 4 Then
                        sys_year = sys_year + 1
                    End If
                End If
                ' A base date on or before April 1 lowers the age by one. With a year difference
                ' of 10, birth month 5 and base month 3, the age is 9 and total_grade is 7.
                If sys_date(1) = 4 And sys_date(2) = 1 Or sys_date(1) < 4 Then
                    sys_year = sys_year - 1
                End If
                ' Without a birthday, sys_year starts at 0, so the exponent is 16 or 17.
                Dim total_grade As Integer = CInt(16 - sys_year)
                school_year = total_grade
                high_two_val = first_high_val
                high_two_upval = (1 + wage_up_per / 100) ^ school_year * first_high_val
                school_year = school_year + 1
                high_one_val = second_high_val
                high_one_upval = (1 + wage_up_per / 100) ^ school_year * second_high_val
                school_year = school_year + 1
                high_three_val = second_high_val
                high_three_upval = (1 + wage_up_per / 100) ^ school_year * second_high_val
            End If
            ' Stores the three base values and three grown values on the row named by
            ' emergency_pat_no and child_edu_no.
            Me.Eme_chi_edu_tblTableAdapter.high_val_up(high_two_val, high_one_val, high_three_val, high_two_upval, high_one_upval, high_three_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, emedt2.Item(0).emergency_pat_no, emedt2.Item(0).child_edu_no)
            Dim emedt3 As moneyDataSet.eme_chi_edu_tblDataTable
            emedt3 = Me.Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 8, 2)
            Dim allyear_val As Double
            Dim allupyear_val As Double
            If emedt3.Rows.Count > 0 Then
                ' Each pass replaces the totals, so only the row at the highest index is shown and
                ' stored.
                For i = 0 To emedt3.Rows.Count - 1
                    allyear_val = emedt3.Item(i).kind_school_val + emedt3.Item(i).ele_school_val + emedt3.Item(i).mid_school_val + emedt3.Item(i).high_school_val + emedt3.Item(i).univ_school_val
                    ' The grown total is rounded to a whole number, with halves rounded away from
                    ' zero. The base total is not rounded.
                    allupyear_val = Math.Round(emedt3.Item(i).kind1_upval + emedt3.Item(i).kind2_upval + emedt3.Item(i).kind3_upval + emedt3.Item(i).kind4_upval + emedt3.Item(i).kind5_upval + emedt3.Item(i).kind6_upval + emedt3.Item(i).ele1_upval + emedt3.Item(i).ele2_upval + emedt3.Item(i).ele3_upval + emedt3.Item(i).ele4_upval + emedt3.Item(i).ele5_upval + emedt3.Item(i).ele6_upval + emedt3.Item(i).mid1_upval + emedt3.Item(i).mid2_upval + emedt3.Item(i).mid3_upval + emedt3.Item(i).high1_upval + emedt3.Item(i).high2_upval + emedt3.Item(i).high3_upval + emedt3.Item(i).uni1_upval + emedt3.Item(i).uni2_upval + emedt3.Item(i).uni3_upval + emedt3.Item(i).uni4_upval + emedt3.Item(i).uni5_upval + emedt3.Item(i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' The labels show 0 when the reload returns no rows.
            subeme_chi_edu_all_val_label8.Text = allyear_val
            subeme_chi_edu_all_upval_label8.Text = allupyear_val
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(allyear_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, emedt2.Item(0).emergency_pat_no, emedt2.Item(0).child_edu_no)
            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(allupyear_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, emedt2.Item(0).emergency_pat_no, emedt2.Item(0).child_edu_no)
            ' The calculator takes this form's plan and pattern controls before recalculating from
            ' the form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subeme_chi_edu_all_cal(Me)
        End If

    End Sub
End Class
