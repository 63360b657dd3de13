' Recalculates one child's emergency-plan elementary school costs whenever the amount in
' maineme_chi_edu_ele_school_val6 is validated. The handler saves pending edits, then reads the
' plan's base date, the education growth rate, the child's family-structure row and the school
' master row for the chosen school. It splits the entered amount into six yearly grade amounts
' plus six amounts grown by compound interest, and writes them back. It then re-reads the stored
' rows to refresh two total labels and their stored totals, and finally hands the selection
' controls to cals before calling maineme_chi_edu_all_cal(Me).
Partial Public Class Form1

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the sum of the base school amounts; the handler fills it from the last row returned by
    ''' the re-read of eme_chi_edu_tbl.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_all_val_label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Holds the elementary school amount the user typed; its Validated event drives the whole
    ''' recalculation.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_ele_school_val6 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Reads the rows keyed by the selected family number and pattern number; the handler only ever
    ''' uses row 0.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl1_6TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tbl1_6TableAdapter
    ''' <summary>
    ''' Shows the rounded sum of all grown per-grade amounts across every school stage.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_all_upval_label6 As System.Windows.Forms.Label
 


    ''' <summary>
    ''' The row lookups index (0) with no emptiness check, so the family pattern, growth rate,
    ''' family structure and eme_chi_edu_tbl1_6 tables must each return at least one row for the
    ''' selected family and pattern, or the handler throws.
    ''' </summary>
    Private Sub maineme_chi_edu_ele_school_val6_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_ele_school_val6.Validated

        ' Committing the binding source and saving first means the rows read below already contain
        ' the value just typed.
        Eme_chi_edu_tbl1_6BindingSource.EndEdit()
        TableAdapterManager.UpdateAll(MoneyDataSet) '緊急予定［教育費］テーブル更新 
        Dim ele_school_val As Double
        ' Text that is not a number leaves ele_school_val at 0, which makes every grade amount 0.
        Double.TryParse(maineme_chi_edu_ele_school_val6.Text, ele_school_val)
        Dim eme_chi_edu_tbl1_6_DataTable = Eme_chi_edu_tbl1_6TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim fam_pat_tbl_DataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' The base date is taken as a "/"-separated string, read later as year, month and day
        ' parts.
        Dim base_date = Split(fam_pat_tbl_DataTable(0).base_date, "/") 'データを取得する

        Dim familtbl_increase_budget_pay_tbl_DataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        '選択されている家族を取得する
        Dim education_up_per = familtbl_increase_budget_pay_tbl_DataTable(0).education_up_per

        ' The family-structure row for the child is keyed by the child_edu_fs_no held in the
        ' education row; only its birthday is used below.
        Dim fam_stru_tbl_DataTable = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl1_6_DataTable(0).child_edu_fs_no)
        ' The master lookup key joins the elementary prefix with ele_school_mno, so an unmatched
        ' key returns no rows and skips all the writing below.
        Dim school_na = "小学校" + eme_chi_edu_tbl1_6_DataTable(0).ele_school_mno
        Dim edu_mstDataTable = Edu_mstTableAdapter.GetData(school_na)


        ' The plain values hold each grade's base amount; the values ending in 1 hold the same
        ' amount grown by education_up_per for each year until that grade. Locals left unassigned
        ' stay at 0 when written.
        Dim grade1_up_val, grade2_up_val, grade3_up_val, grade4_up_val, grade5_up_val, grade6_up_val, grade6_up_val1, grade5_up_val1, grade4_up_val1, grade3_up_val1, grade2_up_val1, grade1_up_val1 As Double

        Dim ichijimara As Integer


        Dim eme_chi_edu_tbl1_6_kind_up_DataTable As moneyDataSet.eme_chi_edu_tblDataTable
        Dim child_nyuutaku_age As Double
        Dim age_number As Double


        Dim one_sch, age1, age2 As Double

        ' With no master row nothing is recalculated or saved beyond the UpdateAll above.
        If edu_mstDataTable.Rows.Count > 0 Then

            '小学校=======================================================
            If eme_chi_edu_tbl1_6_DataTable(0).sch_status_mno = "小学校" Then
                ' In this branch one_sch and age2 end up equal, so every remaining grade gets the
                ' same share.
                If eme_chi_edu_tbl1_6_DataTable(0).sch_status_grade <> 1 Then
                    ' Already past grade 1: the amount is split evenly over the remaining grades,
                    ' rounded up. For example, 600000 with school_age 6 at grade 4 gives 3 years
                    ' of 200000.
                    one_sch = Math.Ceiling(ele_school_val / (edu_mstDataTable(0).school_age - eme_chi_edu_tbl1_6_DataTable(0).sch_status_grade + 1))

                    age2 = one_sch
                Else
                    ' age1 is the master's total cost for the full course; the entered amount is
                    ' shared in the same first-year to later-year ratio. For example, with first
                    ' 100000, next 50000 and school_age 6, age1 is 350000, and 700000 entered
                    ' gives one_sch 200000 and age2 100000.
                    age1 = edu_mstDataTable(0).first_year_money + (edu_mstDataTable(0).next_year_money * (edu_mstDataTable(0).school_age - 1))

                    one_sch = Math.Ceiling(ele_school_val * edu_mstDataTable(0).first_year_money / age1)
                    age2 = Math.Ceiling(ele_school_val * edu_mstDataTable(0).next_year_money / age1)
                End If

                '中学校、高校、大学=========================================================
            ElseIf eme_chi_edu_tbl1_6_DataTable(0).sch_status_mno = "大学" Or eme_chi_edu_tbl1_6_DataTable(0).sch_status_mno = "高校" Or eme_chi_edu_tbl1_6_DataTable(0).sch_status_mno = "中学校" Then
                ' Once the child is already past elementary school no elementary cost remains, so
                ' every grade amount below becomes 0.
                one_sch = 0
                age2 = one_sch
            Else
                ' Kindergarten or any other status uses the same proportional split as grade 1.
                age1 = edu_mstDataTable(0).first_year_money + (edu_mstDataTable(0).next_year_money * (edu_mstDataTable(0).school_age - 1))
                one_sch = Math.Ceiling(ele_school_val * edu_mstDataTable(0).first_year_money / age1)
                age2 = Math.Ceiling(ele_school_val * edu_mstDataTable(0).next_year_money / age1)
            End If
            ' age_number is the exponent for compounding; starting at 0 means the current grade is
            ' not grown.
            age_number = 0

            ' Each grade block zeroes the grades already passed and fills the current and later
            ' grades, raising the exponent by one per year. With grade 5 and a rate of 2, grade 5
            ' grows by 1.02^0 and grade 6 by 1.02^1.
            If eme_chi_edu_tbl1_6_DataTable(0).sch_status_grade = 6 Then

                grade1_up_val = 0 : grade1_up_val1 = 0 : grade2_up_val = 0 : grade2_up_val1 = 0 : grade3_up_val = 0 : grade3_up_val1 = 0 : grade4_up_val = 0 : grade4_up_val1 = 0 : grade5_up_val = 0 : grade5_up_val1 = 0
                age_number = age_number
                grade6_up_val = age2
                grade6_up_val1 = Math.Pow(1 + education_up_per / 100, age_number) * age2
            End If
            If eme_chi_edu_tbl1_6_DataTable(0).sch_status_grade = 5 Then
                grade1_up_val = 0 : grade1_up_val1 = 0 : grade2_up_val = 0 : grade2_up_val1 = 0 : grade3_up_val = 0 : grade3_up_val1 = 0 : grade4_up_val = 0 : grade4_up_val1 = 0
                age_number = age_number
                grade5_up_val = age2
                grade5_up_val1 = Math.Pow(1 + education_up_per / 100, age_number) * age2
                age_number = age_number + 1
                grade6_up_val = age2
                grade6_up_val1 = Math.Pow(1 + education_up_per / 100, age_number) * age2
            End If
            If eme_chi_edu_tbl1_6_DataTable(0).sch_status_grade = 4 Then
                grade1_up_val = 0 : grade1_up_val1 = 0 : grade2_up_val = 0 : grade2_up_val1 = 0 : grade3_up_val = 0 : grade3_up_val1 = 0

                age_number = age_number
                grade4_up_val = age2
                grade4_up_val1 = Math.Pow(1 + education_up_per / 100, age_number) * age2
                age_number = age_number + 1
                grade5_up_val = age2
                grade5_up_val1 = Math.Pow(1 + education_up_per / 100, age_number) * age2
                age_number = age_number + 1
                grade6_up_val = age2
                grade6_up_val1 = Math.Pow(1 + education_up_per / 100, age_number) * age2

            End If

            If eme_chi_edu_tbl1_6_DataTable(0).sch_status_grade = 3 Then
                grade1_up_val = 0 : grade1_up_val1 = 0 : grade2_up_val = 0 : grade2_up_val1 = 0
                age_number = age_number
                grade3_up_val = age2
                grade3_up_val1 = Math.Pow(1 + education_up_per / 100, age_number) * age2
                age_number = age_number + 1
                grade4_up_val = age2
                grade4_up_val1 = Math.Pow(1 + education_up_per / 100, age_number) * age2
                age_number = age_number + 1
                grade5_up_val = age2
                grade5_up_val1 = Math.Pow(1 + education_up_per / 100, age_number) * age2

                age_number = age_number + 1
                grade6_up_val = age2
                grade6_up_val1 = Math.Pow(1 + education_up_per / 100, age_number) * age2

            End If

            If eme_chi_edu_tbl1_6_DataTable(0).sch_status_grade = 2 Then
                grade1_up_val = 0 : grade1_up_val1 = 0
                age_number = age_number
                grade2_up_val = age2
                grade2_up_val1 = Math.Pow(1 + education_up_per / 100, age_number) * age2
                age_number = age_number + 1

                grade3_up_val = age2
                grade3_up_val1 = Math.Pow(1 + education_up_per / 100, age_number) * age2

                age_number = age_number + 1

                grade4_up_val = age2
                grade4_up_val1 = Math.Pow(1 + education_up_per / 100, age_number) * age2

                age_number = age_number + 1

                grade5_up_val = age2
                grade5_up_val1 = Math.Pow(1 + education_up_per / 100, age_number) * age2

                age_number = age_number + 1
                grade6_up_val = age2
                grade6_up_val1 = Math.Pow(1 + education_up_per / 100, age_number) * age2

            End If

            ' Only this block and the kindergarten block use one_sch for grade 1; the later grades
            ' use age2.
            If eme_chi_edu_tbl1_6_DataTable(0).sch_status_grade = 1 Then
                age_number = age_number
                grade1_up_val = one_sch
                grade1_up_val1 = Math.Pow(1 + education_up_per / 100, age_number) * one_sch

                age_number = age_number + 1
                grade2_up_val = age2
                grade2_up_val1 = Math.Pow(1 + education_up_per / 100, age_number) * age2
                age_number = age_number + 1

                grade3_up_val = age2
                grade3_up_val1 = Math.Pow(1 + education_up_per / 100, age_number) * age2
                age_number = age_number + 1

                grade4_up_val = age2
                grade4_up_val1 = Math.Pow(1 + education_up_per / 100, age_number) * age2
                age_number = age_number + 1

                grade5_up_val = age2
                grade5_up_val1 = Math.Pow(1 + education_up_per / 100, age_number) * age2
                age_number = age_number + 1
                grade6_up_val = age2
                grade6_up_val1 = Math.Pow(1 + education_up_per / 100, age_number) * age2


            End If

            ' For a child not yet in school the compounding starts at the number of years until
            ' grade 1, and this block replaces any values the grade blocks set.
            If eme_chi_edu_tbl1_6_DataTable(0).sch_status_mno = "" Or eme_chi_edu_tbl1_6_DataTable(0).sch_status_mno = "幼稚園" Then
                If Not fam_stru_tbl_DataTable(0).Isfam_birthdayNull Then

                    Dim skk = fam_stru_tbl_DataTable(0).fam_birthday
                    Dim day_s() As String
                    day_s = Split(skk, "/")

                    ' The age is counted in school years that begin on 1 April. A birth on or
                    ' before 1 April counts one more year, and a base date on or before 1 April
                    ' counts one less. With a null birthday only the base-date adjustment applies,
                    ' from 0.
                    child_nyuutaku_age = (base_date(0)) - (day_s(0))
                    If (day_s(1) = 4 And day_s(2) = 1) Or day_s(1) < 4 Then child_nyuutaku_age = child_nyuutaku_age + 1
                End If
                If (base_date(1) = 4 And base_date(2) = 1) Or base_date(1) < 4 Then child_nyuutaku_age = child_nyuutaku_age - 1

                ' ichijimara is the number of school years until grade 1 at age 7; a school-year
                ' age of 4 gives 3, so grade 1 grows by (1 + rate/100)^3.
                ichijimara = 7 - child_nyuutaku_age

                age_number = ichijimara
                grade1_up_val = one_sch
                grade1_up_val1 = Math.Pow(1 + education_up_per / 100, age_number) * one_sch

                age_number = age_number + 1
                grade2_up_val = age2
                grade2_up_val1 = Math.Pow(1 + education_up_per / 100, age_number) * age2
                age_number = age_number + 1

                grade3_up_val = age2
                grade3_up_val1 = Math.Pow(1 + education_up_per / 100, age_number) * age2
                age_number = age_number + 1

                grade4_up_val = age2
                grade4_up_val1 = Math.Pow(1 + education_up_per / 100, age_number) * age2
                age_number = age_number + 1

                grade5_up_val = age2
                grade5_up_val1 = Math.Pow(1 + education_up_per / 100, age_number) * age2
                age_number = age_number + 1

                grade6_up_val = age2
                grade6_up_val1 = Math.Pow(1 + education_up_per / 100, age_number) * age2


            End If

            ' The twelve values are written to the stored row keyed by family, pattern, emergency
            ' pattern and child number, before the totals are re-read below.
            Eme_chi_edu_tblTableAdapter.ele_val_up(grade1_up_val, grade2_up_val, grade3_up_val, grade4_up_val, grade5_up_val, grade6_up_val, grade1_up_val1, grade2_up_val1, grade3_up_val1, grade4_up_val1, grade5_up_val1, grade6_up_val1, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl1_6_DataTable(0).emergency_pat_no, eme_chi_edu_tbl1_6_DataTable(0).child_edu_no)


            ' The re-read runs after ele_val_up, so the totals include the amounts just written.
            eme_chi_edu_tbl1_6_kind_up_DataTable = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 6, 1)


            Dim k As Integer
            Dim ss_up, all_ss_up As Double


            ' With no rows, ss_up and all_ss_up keep their default 0 and 0 is shown and stored.
            If eme_chi_edu_tbl1_6_kind_up_DataTable.Rows.Count > 0 Then

                ' Each pass replaces both totals rather than adding to them, so after the loop
                ' they hold the sums of the last row only.
                For k = 0 To eme_chi_edu_tbl1_6_kind_up_DataTable.Rows.Count - 1

                    ' ss_up adds the five stage base amounts of the row.
                    ss_up = eme_chi_edu_tbl1_6_kind_up_DataTable(k).kind_school_val + eme_chi_edu_tbl1_6_kind_up_DataTable(k).ele_school_val + eme_chi_edu_tbl1_6_kind_up_DataTable(k).mid_school_val + eme_chi_edu_tbl1_6_kind_up_DataTable(k).high_school_val + eme_chi_edu_tbl1_6_kind_up_DataTable(k).univ_school_val


                    ' The grown amounts of all stages are summed and rounded to a whole number,
                    ' with halves going away from zero, so 12.5 becomes 13.
                    all_ss_up = Math.Round(eme_chi_edu_tbl1_6_kind_up_DataTable(k).kind1_upval + eme_chi_edu_tbl1_6_kind_up_DataTable(k).kind2_upval + eme_chi_edu_tbl1_6_kind_up_DataTable(k).kind3_upval + eme_chi_edu_tbl1_6_kind_up_DataTable(k).kind4_upval + eme_chi_edu_tbl1_6_kind_up_DataTable(k).kind5_upval + eme_chi_edu_tbl1_6_kind_up_DataTable(k).kind6_upval + eme_chi_edu_tbl1_6_kind_up_DataTable(k).ele1_upval + eme_chi_edu_tbl1_6_kind_up_DataTable(k).ele2_upval + eme_chi_edu_tbl1_6_kind_up_DataTable(k).ele3_upval + eme_chi_edu_tbl1_6_kind_up_DataTable(k).ele4_upval + eme_chi_edu_tbl1_6_kind_up_DataTable(k).ele5_upval + eme_chi_edu_tbl1_6_kind_up_DataTable(k).ele6_upval + eme_chi_edu_tbl1_6_kind_up_DataTable(k).mid1_upval + eme_chi_edu_tbl1_6_kind_up_DataTable(k).mid2_upval + eme_chi_edu_tbl1_6_kind_up_DataTable(k).mid3_upval + eme_chi_edu_tbl1_6_kind_up_DataTable(k).high1_upval + eme_chi_edu_tbl1_6_kind_up_DataTable(k).high2_upval + eme_chi_edu_tbl1_6_kind_up_DataTable(k).high3_upval + eme_chi_edu_tbl1_6_kind_up_DataTable(k).uni1_upval + eme_chi_edu_tbl1_6_kind_up_DataTable(k).uni2_upval + eme_chi_edu_tbl1_6_kind_up_DataTable(k).uni3_upval + eme_chi_edu_tbl1_6_kind_up_DataTable(k).uni4_upval + eme_chi_edu_tbl1_6_kind_up_DataTable(k).uni5_upval + eme_chi_edu_tbl1_6_kind_up_DataTable(k).uni6_upval, 0, MidpointRounding.AwayFromZero)

                Next k
            End If



            ' The labels receive the Double totals through implicit conversion to text.
            maineme_chi_edu_all_val_label6.Text = ss_up
            maineme_chi_edu_all_upval_label6.Text = CDbl(all_ss_up)
            ' The same two totals are stored against the row's key, so the labels and the stored
            ' values agree.
            Eme_chi_edu_tblTableAdapter.all_val_up(ss_up, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl1_6_DataTable(0).emergency_pat_no, eme_chi_edu_tbl1_6_DataTable(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(all_ss_up, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl1_6_DataTable(0).emergency_pat_no, eme_chi_edu_tbl1_6_DataTable(0).child_edu_no)

            ' cals receives the form's family and pattern selection controls before the call,
            ' which also receives the form itself.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maineme_chi_edu_all_cal(Me)


        End If
    End Sub


End Class
