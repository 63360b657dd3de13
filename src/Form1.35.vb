' Recalculates the elementary-school part of a child's emergency education plan when the amount
' box for set 7 passes validation. The handler saves pending edits and reads the child's row, the
' plan's base date, the education increase percentage, the family member's birthday and the
' elementary master row for the chosen course. It splits the entered total into six yearly
' amounts, one per grade, and grows each by the increase rate for the number of years until it is
' paid. It writes these back, totals every row of the set into the two labels and the table, then
' hands the form to cals for the plan-wide recalculation.
Option Explicit On
Imports System.Data
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the sum of the stage amounts for the row read back at the end of the handler.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_all_val_label7 As System.Windows.Forms.Label
    Friend WithEvents maineme_chi_edu_ele_school_val7 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Supplies the child's current school status, grade, course code and keys that drive the
    ''' calculation below.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl1_7TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tbl1_7TableAdapter
    ''' <summary>
    ''' Shows the sum of all inflated yearly amounts for that row, rounded to a whole unit.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_all_upval_label7 As System.Windows.Forms.Label

    Private Sub maineme_chi_edu_ele_school_val7_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_ele_school_val7.Validated

        '応急テーブルの更新
        Eme_chi_edu_tbl1_7BindingSource.EndEdit()
        ' The edit must be committed and saved before the queries below, otherwise they would read
        ' the row as it was before the user's change.
        TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim ele_school_val As Double
        ' A blank or non-numeric entry leaves the value at 0, so every yearly amount computed from
        ' it becomes 0.
        Double.TryParse(maineme_chi_edu_ele_school_val7.Text, ele_school_val)

        '応急テーブルよりデータを取得
        Dim eme_chi_edu_answers As moneyDataSet.eme_chi_edu_tbl1_7DataTable
        ' Each later lookup indexes row (0), so the selected family and pattern must already have
        ' a row in each of these tables.
        eme_chi_edu_answers = Eme_chi_edu_tbl1_7TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        '家族パターンテーブルよりデータを取得
        Dim fam_pat_answers As moneyDataSet.fam_pat_tblDataTable
        fam_pat_answers = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' The base date is expected as year/month/day; its parts are compared with numbers later,
        ' relying on implicit string-to-number conversion.
        Dim base_date_wari() As String = Split(fam_pat_answers(0).base_date, "/")

        Dim increase_budget_pay_answers As moneyDataSet.increase_budget_pay_tblDataTable
        increase_budget_pay_answers = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' A percentage, turned into the growth factor 1 + rate/100 for each future year.
        Dim cyougaku_kperup As Decimal = increase_budget_pay_answers(0).education_up_per

        Dim fam_stru_answers As moneyDataSet.fam_stru_tblDataTable

        ' Reads the family member the child row points to, whose birthday places a preschool child
        ' on the timeline.
        fam_stru_answers = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_answers(0).child_edu_fs_no)

        Dim require_ele_sch_kyuu As Double
        Dim require_ele_sch_kak, all_age As Double
        ' The master key is the elementary prefix joined to the course code chosen for this child.
        Dim ele_school_second As String = "小学校" & eme_chi_edu_answers(0).ele_school_mno
        Dim ele_school_ans As moneyDataSet.edu_mstDataTable
        ele_school_ans = Edu_mstTableAdapter.GetData(ele_school_second)

        ' Six slots, one per elementary grade, for the plain yearly amount; the line below holds
        ' the same six after growth.
        Dim require_ele_sch_kyuu_kak, require_ele_sch_kkyuu_kak, require_ele_sch_kkkyuu_kak, require_ele_sch_kkkkyuu_kak, require_ele_sch_kkkkkyuu_kak, require_ele_sch_kkkkkkyuu_kak As Double
        Dim cyougaku_susumikata_i_kyuu_kak, cyougaku_susumikata_i_kkyuu_kak, cyougaku_susumikata_i_kkkyuu_kak, cyougaku_susumikata_i_kkkkyuu_kak, cyougaku_susumikata_i_kkkkkyuu_kak, cyougaku_susumikata_i_kkkkkkyuu_kak As Double
        Dim cyougaku_i As Double
        Dim all_money_sum, all_money_up_sum As Double
        Dim all_eme_edu_answer As moneyDataSet.eme_chi_edu_tblDataTable
        ' hei7 becomes the child's school-year age at the base date, and h7 the number of years
        ' until first grade.
        Dim h7 As Integer
        Dim hei7 As Double = 0

        ' Without a master row nothing is computed, saved or shown, and the labels keep their
        ' previous text.
        If ele_school_ans.Rows.Count > 0 Then
            If eme_chi_edu_answers(0).sch_status_mno = "小学校" Then
                If eme_chi_edu_answers(0).sch_status_grade <> 1 Then
                    ' Mid-school: the total is split evenly over the remaining years, counting the
                    ' current one. With school_age 6, grade 4 and 300000 entered, the divisor is
                    ' 3, giving 100000 a year.
                    require_ele_sch_kyuu = Math.Ceiling(ele_school_val / (ele_school_ans(0).school_age - eme_chi_edu_answers(0).sch_status_grade + 1))
                    require_ele_sch_kak = require_ele_sch_kyuu
                Else
                    ' First year and later years are weighted by the master's costs. With first
                    ' 200000, next 100000 and school_age 6 the weight total is 700000, so an entry
                    ' of 700000 gives 200000 for grade 1 and 100000 for each later grade.
                    all_age = ele_school_ans(0).first_year_money + ele_school_ans(0).next_year_money * (ele_school_ans(0).school_age - 1)
                    require_ele_sch_kyuu = Math.Ceiling(ele_school_val * ele_school_ans(0).first_year_money / all_age)
                    require_ele_sch_kak = Math.Ceiling(ele_school_val * ele_school_ans(0).next_year_money / all_age)

                End If
            ElseIf eme_chi_edu_answers(0).sch_status_mno = "大学" Or _
                 eme_chi_edu_answers(0).sch_status_mno = "高校" Or _
                    eme_chi_edu_answers(0).sch_status_mno = "中学校" Then
                ' The child is already past elementary school, so every slot ends up 0.
                require_ele_sch_kyuu = 0
                require_ele_sch_kak = require_ele_sch_kyuu
            Else
                ' Covers preschool, an empty status and any other value by splitting the whole
                ' course with the same weighting as a first grader.
                all_age = ele_school_ans(0).first_year_money + ele_school_ans(0).next_year_money * (ele_school_ans(0).school_age - 1)
                require_ele_sch_kyuu = Math.Ceiling(ele_school_val * ele_school_ans(0).first_year_money / all_age)
                require_ele_sch_kak = Math.Ceiling(ele_school_val * ele_school_ans(0).next_year_money / all_age)

            End If

            ' The growth exponent: years from the base date until a slot is paid. It starts at 0
            ' for the current grade.
            cyougaku_i = 0

            ' These grade blocks test only the grade, not the status. Grades already passed get 0,
            ' and each grade from the current one on gets the later-year amount grown one more
            ' year than the last. Grade values outside 1 to 6 leave all slots at their default 0.
            If eme_chi_edu_answers(0).sch_status_grade = 6 Then
                require_ele_sch_kyuu_kak = 0
                cyougaku_susumikata_i_kyuu_kak = 0
                require_ele_sch_kkyuu_kak = 0
                cyougaku_susumikata_i_kkyuu_kak = 0
                require_ele_sch_kkkyuu_kak = 0
                cyougaku_susumikata_i_kkkyuu_kak = 0
                require_ele_sch_kkkkyuu_kak = 0
                cyougaku_susumikata_i_kkkkyuu_kak = 0
                require_ele_sch_kkkkkyuu_kak = 0
                cyougaku_susumikata_i_kkkkkyuu_kak = 0

                cyougaku_i = cyougaku_i
                require_ele_sch_kkkkkkyuu_kak = require_ele_sch_kak
                ' The power is taken before the multiply. With a 2 percent rate and exponent 2,
                ' 100000 becomes 1.02^2 × 100000 = 104040.
                cyougaku_susumikata_i_kkkkkkyuu_kak = (1 + cyougaku_kperup / 100) ^ cyougaku_i * require_ele_sch_kak
            End If

            If eme_chi_edu_answers(0).sch_status_grade = 5 Then
                require_ele_sch_kyuu_kak = 0
                cyougaku_susumikata_i_kyuu_kak = 0
                require_ele_sch_kkyuu_kak = 0
                cyougaku_susumikata_i_kkyuu_kak = 0
                require_ele_sch_kkkyuu_kak = 0
                cyougaku_susumikata_i_kkkyuu_kak = 0
                require_ele_sch_kkkkyuu_kak = 0
                cyougaku_susumikata_i_kkkkyuu_kak = 0

                cyougaku_i = cyougaku_i
                require_ele_sch_kkkkkyuu_kak = require_ele_sch_kak
                cyougaku_susumikata_i_kkkkkyuu_kak = (1 + cyougaku_kperup / 100) ^ cyougaku_i * require_ele_sch_kak

                cyougaku_i = cyougaku_i + 1
                require_ele_sch_kkkkkkyuu_kak = require_ele_sch_kak
                cyougaku_susumikata_i_kkkkkkyuu_kak = (1 + cyougaku_kperup / 100) ^ cyougaku_i * require_ele_sch_kak
            End If

            If eme_chi_edu_answers(0).sch_status_grade = 4 Then
                require_ele_sch_kyuu_kak = 0
                cyougaku_susumikata_i_kyuu_kak = 0
                require_ele_sch_kkyuu_kak = 0
                cyougaku_susumikata_i_kkyuu_kak = 0
                require_ele_sch_kkkyuu_kak = 0
                cyougaku_susumikata_i_kkkyuu_kak = 0

                cyougaku_i = cyougaku_i
                require_ele_sch_kkkkyuu_kak = require_ele_sch_kak
                cyougaku_susumikata_i_kkkkyuu_kak = (1 + cyougaku_kperup / 100) ^ cyougaku_i * require_ele_sch_kak

                cyougaku_i = cyougaku_i + 1
                require_ele_sch_kkkkkyuu_kak = require_ele_sch_kak
                cyougaku_susumikata_i_kkkkkyuu_kak = (1 + cyougaku_kperup / 100) ^ cyougaku_i * require_ele_sch_kak

                cyougaku_i = cyougaku_i + 1
                require_ele_sch_kkkkkkyuu_kak = require_ele_sch_kak
                cyougaku_susumikata_i_kkkkkkyuu_kak = (1 + cyougaku_kperup / 100) ^ cyougaku_i * require_ele_sch_kak
            End If

            If eme_chi_edu_answers(0).sch_status_grade = 3 Then
                require_ele_sch_kyuu_kak = 0
                cyougaku_susumikata_i_kyuu_kak = 0
                require_ele_sch_kkyuu_kak = 0
                cyougaku_susumikata_i_kkyuu_kak = 0

                cyougaku_i = cyougaku_i
                require_ele_sch_kkkyuu_kak = require_ele_sch_kak
                cyougaku_susumikata_i_kkkyuu_kak = (1 + cyougaku_kperup / 100) ^ cyougaku_i * require_ele_sch_kak

                cyougaku_i = cyougaku_i + 1
                require_ele_sch_kkkkyuu_kak = require_ele_sch_kak
                cyougaku_susumikata_i_kkkkyuu_kak = (1 + cyougaku_kperup / 100) ^ cyougaku_i * require_ele_sch_kak

                cyougaku_i = cyougaku_i + 1
                require_ele_sch_kkkkkyuu_kak = require_ele_sch_kak
                cyougaku_susumikata_i_kkkkkyuu_kak = (1 + cyougaku_kperup / 100) ^ cyougaku_i * require_ele_sch_kak

                cyougaku_i = cyougaku_i + 1
                require_ele_sch_kkkkkkyuu_kak = require_ele_sch_kak
                cyougaku_susumikata_i_kkkkkkyuu_kak = (1 + cyougaku_kperup / 100) ^ cyougaku_i * require_ele_sch_kak
            End If

            If eme_chi_edu_answers(0).sch_status_grade = 2 Then
                require_ele_sch_kyuu_kak = 0
                cyougaku_susumikata_i_kyuu_kak = 0

                cyougaku_i = cyougaku_i
                require_ele_sch_kkyuu_kak = require_ele_sch_kak
                cyougaku_susumikata_i_kkyuu_kak = (1 + cyougaku_kperup / 100) ^ cyougaku_i * require_ele_sch_kak

                cyougaku_i = cyougaku_i + 1
                require_ele_sch_kkkyuu_kak = require_ele_sch_kak
                cyougaku_susumikata_i_kkkyuu_kak = (1 + cyougaku_kperup / 100) ^ cyougaku_i * require_ele_sch_kak

                cyougaku_i = cyougaku_i + 1
                require_ele_sch_kkkkyuu_kak = require_ele_sch_kak
                cyougaku_susumikata_i_kkkkyuu_kak = (1 + cyougaku_kperup / 100) ^ cyougaku_i * require_ele_sch_kak

                cyougaku_i = cyougaku_i + 1
                require_ele_sch_kkkkkyuu_kak = require_ele_sch_kak
                cyougaku_susumikata_i_kkkkkyuu_kak = (1 + cyougaku_kperup / 100) ^ cyougaku_i * require_ele_sch_kak

                cyougaku_i = cyougaku_i + 1
                require_ele_sch_kkkkkkyuu_kak = require_ele_sch_kak
                cyougaku_susumikata_i_kkkkkkyuu_kak = (1 + cyougaku_kperup / 100) ^ cyougaku_i * require_ele_sch_kak
            End If

            ' Only a first grader pays the first-year amount in slot 1; every other grade starts
            ' from the later-year amount.
            If eme_chi_edu_answers(0).sch_status_grade = 1 Then
                cyougaku_i = cyougaku_i
                require_ele_sch_kyuu_kak = require_ele_sch_kyuu
                cyougaku_susumikata_i_kyuu_kak = (1 + cyougaku_kperup / 100) ^ cyougaku_i * require_ele_sch_kyuu

                cyougaku_i = cyougaku_i + 1
                require_ele_sch_kkyuu_kak = require_ele_sch_kak
                cyougaku_susumikata_i_kkyuu_kak = (1 + cyougaku_kperup / 100) ^ cyougaku_i * require_ele_sch_kak

                cyougaku_i = cyougaku_i + 1
                require_ele_sch_kkkyuu_kak = require_ele_sch_kak
                cyougaku_susumikata_i_kkkyuu_kak = (1 + cyougaku_kperup / 100) ^ cyougaku_i * require_ele_sch_kak

                cyougaku_i = cyougaku_i + 1
                require_ele_sch_kkkkyuu_kak = require_ele_sch_kak
                cyougaku_susumikata_i_kkkkyuu_kak = (1 + cyougaku_kperup / 100) ^ cyougaku_i * require_ele_sch_kak

                cyougaku_i = cyougaku_i + 1
                require_ele_sch_kkkkkyuu_kak = require_ele_sch_kak
                cyougaku_susumikata_i_kkkkkyuu_kak = (1 + cyougaku_kperup / 100) ^ cyougaku_i * require_ele_sch_kak

                cyougaku_i = cyougaku_i + 1
                require_ele_sch_kkkkkkyuu_kak = require_ele_sch_kak
                cyougaku_susumikata_i_kkkkkkyuu_kak = (1 + cyougaku_kperup / 100) ^ cyougaku_i * require_ele_sch_kak
            End If

            ' For a preschool or unset status, this block overwrites all six slots set by any
            ' grade block above. It delays the first payment by the years still to wait before
            ' first grade.
            If eme_chi_edu_answers(0).sch_status_mno = "" Or eme_chi_edu_answers(0).sch_status_mno = "幼稚園" Then
                ' With no birthday, hei7 stays 0, so h7 comes out 7, or 8 when the base date
                ' adjustment below also applies.
                If Not fam_stru_answers(0).Isfam_birthdayNull Then

                    Dim fam_birth_res_cut_slash() As String
                    Dim fam_birth_res As String = fam_stru_answers(0).fam_birthday

                    fam_birth_res_cut_slash = Split(fam_birth_res, "/")

                    hei7 = (base_date_wari(0) - fam_birth_res_cut_slash(0))

                    ' And binds tighter than Or, so this means born on 1 April or in January to
                    ' March. Such a child belongs to the school year one grade earlier and gains a
                    ' year.
                    If (fam_birth_res_cut_slash(1) = 4 And fam_birth_res_cut_slash(2) = 1 Or _
                        fam_birth_res_cut_slash(1) < 4) Then
                        hei7 = hei7 + 1
                    End If
                End If

                ' A base date on or before 1 April falls in the previous school year, so one year
                ' is taken back. A base date in May and a June birthday five years earlier give
                ' hei7 5 and h7 2; a March birthday gives hei7 6 and h7 1.
                If (base_date_wari(1) = 4 And base_date_wari(2) = 1 Or _
                base_date_wari(1) < 4) Then
                    hei7 = hei7 - 1
                End If

                h7 = 7 - hei7

                ' The first-grade payment is grown over h7 years, and each later grade over one
                ' more.
                cyougaku_i = h7
                require_ele_sch_kyuu_kak = require_ele_sch_kyuu
                cyougaku_susumikata_i_kyuu_kak = (1 + cyougaku_kperup / 100) ^ cyougaku_i * require_ele_sch_kyuu

                cyougaku_i = cyougaku_i + 1
                require_ele_sch_kkyuu_kak = require_ele_sch_kak
                cyougaku_susumikata_i_kkyuu_kak = (1 + cyougaku_kperup / 100) ^ cyougaku_i * require_ele_sch_kak

                cyougaku_i = cyougaku_i + 1
                require_ele_sch_kkkyuu_kak = require_ele_sch_kak
                cyougaku_susumikata_i_kkkyuu_kak = (1 + cyougaku_kperup / 100) ^ cyougaku_i * require_ele_sch_kak

                cyougaku_i = cyougaku_i + 1
                require_ele_sch_kkkkyuu_kak = require_ele_sch_kak
                cyougaku_susumikata_i_kkkkyuu_kak = (1 + cyougaku_kperup / 100) ^ cyougaku_i * require_ele_sch_kak

                cyougaku_i = cyougaku_i + 1
                require_ele_sch_kkkkkyuu_kak = require_ele_sch_kak
                cyougaku_susumikata_i_kkkkkyuu_kak = (1 + cyougaku_kperup / 100) ^ cyougaku_i * require_ele_sch_kak

                cyougaku_i = cyougaku_i + 1
                require_ele_sch_kkkkkkyuu_kak = require_ele_sch_kak
                cyougaku_susumikata_i_kkkkkkyuu_kak = (1 + cyougaku_kperup / 100) ^ cyougaku_i * require_ele_sch_kak

            End If

            ' Stores the six plain and six grown amounts on the row matched by family, pattern,
            ' emergency pattern and child keys.
            Eme_chi_edu_tblTableAdapter.ele_val_up(require_ele_sch_kyuu_kak, require_ele_sch_kkyuu_kak, require_ele_sch_kkkyuu_kak, require_ele_sch_kkkkyuu_kak, require_ele_sch_kkkkkyuu_kak, _
                                                   require_ele_sch_kkkkkkyuu_kak, cyougaku_susumikata_i_kyuu_kak, _
                                                   cyougaku_susumikata_i_kkyuu_kak, cyougaku_susumikata_i_kkkyuu_kak, cyougaku_susumikata_i_kkkkyuu_kak, _
                                                   cyougaku_susumikata_i_kkkkkyuu_kak, cyougaku_susumikata_i_kkkkkkyuu_kak, _
                                                   plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_answers(0).emergency_pat_no, eme_chi_edu_answers(0).child_edu_no)
            ' Reads back the set's rows with the fixed arguments 7 and 1 to total them after the
            ' save above.
            all_eme_edu_answer = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 7, 1)
            If all_eme_edu_answer.Rows.Count > 0 Then
                For syoudu As Integer = 0 To all_eme_edu_answer.Rows.Count - 1
                    ' Each pass replaces rather than adds to the sums, so the labels and stored
                    ' totals reflect the last row returned. With no rows both stay 0.
                    all_money_sum = all_eme_edu_answer(syoudu).kind_school_val + all_eme_edu_answer(syoudu).ele_school_val + all_eme_edu_answer(syoudu).mid_school_val + all_eme_edu_answer(syoudu).high_school_val + all_eme_edu_answer(syoudu).univ_school_val
                    ' Every grown yearly amount across all school stages is added, then rounded
                    ' half away from zero to a whole unit.
                    all_money_up_sum = Math.Round(all_eme_edu_answer(syoudu).kind1_upval + all_eme_edu_answer(syoudu).kind2_upval + all_eme_edu_answer(syoudu).kind3_upval + all_eme_edu_answer(syoudu).kind4_upval + all_eme_edu_answer(syoudu).kind5_upval + all_eme_edu_answer(syoudu).kind6_upval + _
                       all_eme_edu_answer(syoudu).ele1_upval + all_eme_edu_answer(syoudu).ele2_upval + all_eme_edu_answer(syoudu).ele3_upval + all_eme_edu_answer(syoudu).ele4_upval + all_eme_edu_answer(syoudu).ele5_upval + all_eme_edu_answer(syoudu).ele6_upval + _
                       all_eme_edu_answer(syoudu).mid1_upval + all_eme_edu_answer(syoudu).mid2_upval + all_eme_edu_answer(syoudu).mid3_upval + all_eme_edu_answer(syoudu).high1_upval + all_eme_edu_answer(syoudu).high2_upval + all_eme_edu_answer(syoudu).high3_upval + all_eme_edu_answer(syoudu).uni1_upval + all_eme_edu_answer(syoudu).uni2_upval + all_eme_edu_answer(syoudu).uni3_upval + _
                       all_eme_edu_answer(syoudu).uni4_upval + all_eme_edu_answer(syoudu).uni5_upval + all_eme_edu_answer(syoudu).uni6_upval, 0, MidpointRounding.AwayFromZero)

                Next syoudu
            End If
            ' The Double totals are converted implicitly to label text.
            maineme_chi_edu_all_val_label7.Text = all_money_sum
            maineme_chi_edu_all_upval_label7.Text = all_money_up_sum

            ' The two totals are saved on the child's row so later plan-wide figures can read them
            ' without recomputing.
            Eme_chi_edu_tblTableAdapter.all_val_up(all_money_sum, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_answers(0).emergency_pat_no, eme_chi_edu_answers(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(all_money_up_sum, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_answers(0).emergency_pat_no, eme_chi_edu_answers(0).child_edu_no)
            ' cals receives the form's family and pattern selectors, then recalculates with this
            ' form last, after every value above has been stored.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maineme_chi_edu_all_cal(Me)

        End If

    End Sub

End Class
