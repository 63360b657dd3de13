' Two Validated handlers turn a school-stage total typed into a text box into per-year amounts:
' one does elementary school (six years), the other middle school (three years). Each handler
' saves pending edits, reads the child's row, the plan base date, the education increase rate and
' the child's birthday, then looks up the school master row. It splits the total into a first-year
' amount and a later-year amount, places them into year slots by current grade or by age, and
' grows each slot by the yearly rate. It then writes the slots back, re-reads the stored rows to
' total them into two labels and two stored sums, and hands the form to
' cals.subeme_chi_edu_all_cal. The order matters: the save comes before any read, and the totals
' are read only after the slots are written.
Imports Microsoft.Office.Interop

Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the plain sum of the school-stage values read back after an elementary update; its
    ''' partner label on the next field line shows the grown sum.
    ''' </summary>
    Friend WithEvents subeme_chi_edu_all_val_label8 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_ele_school_val8 As System.Windows.Forms.TextBox
    Friend WithEvents subeme_chi_edu_mid_school_val2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Supplies the child's elementary row (school type, current status, grade and keys) that
    ''' drives the first handler.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl2_8TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tbl2_8TableAdapter
    Friend WithEvents subeme_chi_edu_all_upval_label8 As System.Windows.Forms.Label

    ''' <summary>
    ''' Runs when the elementary text box passes validation; nothing here runs unless a school
    ''' master row matches the child's elementary school type.
    ''' </summary>
    Private Sub subeme_chi_edu_ele_school_val8_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_ele_school_val8.Validated
        '初等教育期間の項目金額と増加割合を参照にして、金額を求め、子供教育金額を更新する。
        ' 子供金額を計算して、小学校２，中学校２，高校１，私大２の部分を更新する。

        '--------------------------------------------------------
        Me.Eme_chi_edu_tbl2_8BindingSource.EndEdit()
        ' Saving the whole dataset first puts the just-ended edit into the database, so the
        ' GetData calls below read current rows rather than the stored ones.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim ele_sch_val8_dt As moneyDataSet.eme_chi_edu_tbl2_8DataTable

        ' Only row 0 of each result set is used; an empty result for this family and pattern
        ' throws when row 0 is read.
        ele_sch_val8_dt = Eme_chi_edu_tbl2_8TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim plan_date_ As moneyDataSet.fam_pat_tblDataTable
        plan_date_ = Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' base_date must be "year/month/day" with "/" separators; parts 0, 1 and 2 are read as
        ' numbers in the age step further down.
        Dim str_plan_date As String() = Split(plan_date_(0).base_date, "/")

        Dim incr_per As moneyDataSet.increase_budget_pay_tblDataTable
        incr_per = Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' A percentage per year: 2 means every later year is 1.02 times the one before.
        Dim incr_educ_per As Decimal = incr_per(0).education_up_per
        '------------------------------------------------------------------------------------------------
        '生年月日の取得
        Dim fam_birthday As moneyDataSet.fam_stru_tblDataTable
        ' The birthday row is chosen by the child number stored on the education row, not by
        ' anything on the form.
        fam_birthday = Fam_stru_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), ele_sch_val8_dt(0).child_edu_fs_no)

        '教育期間の比率で計算で３分した場合
        Dim ele_sch_val8_y1, ele_sch_val8_y2, ele_sch_val8_ysum As Double
        Dim input_val As Double
        ' If the text is not a number, TryParse leaves input_val at 0, so every slot and grown
        ' value becomes 0.
        Double.TryParse(subeme_chi_edu_ele_school_val8.Text, input_val)
        Dim sch_lab As String
        ' The master lookup key is the school kind joined directly to the row's school type value,
        ' with no separator.
        sch_lab = "小学校" + ele_sch_val8_dt(0).ele_school_mno
        Dim edu_mst_sch_dt As moneyDataSet.edu_mstDataTable
        edu_mst_sch_dt = Edu_mstTableAdapter.GetData(sch_lab)
        ' With no matching master row the handler ends here, leaving stored slots, labels and
        ' totals unchanged.
        If edu_mst_sch_dt.Rows.Count > 0 Then

            '小学校の選択中の場合
            If ele_sch_val8_dt(0).sch_status_mno = "小学校" Then
                '小学生の初任は1年の場合
                If ele_sch_val8_dt(0).sch_status_grade <> 1 Then
                    ' 学齢期間に分割して計算する　item_money / (学齢カウント - 進学学年　＋　１）
                    ele_sch_val8_y1 = Math.Ceiling(input_val / (CDbl((edu_mst_sch_dt(0).school_age - ele_sch_val8_dt(0).sch_status_grade + 1))))
                    ' Past grade 1, the total is spread evenly over the grades left, school_age
                    ' minus grade plus 1. Example: 6 years, grade 4 and 300000 give 100000 for
                    ' each of the 3 years.
                    ele_sch_val8_y2 = ele_sch_val8_y1
                Else
                    ' 学齢期間に分割した後、項目の比率で計算する　item_money / (学齢カウント - 進学学年　＋　１）
                    ' １，２に分割し比率で計算
                    ele_sch_val8_ysum = CDbl((edu_mst_sch_dt(0).first_year_money + edu_mst_sch_dt(0).next_year_money * (edu_mst_sch_dt(0).school_age - 1)))
                    ' Ratio split over the full course. Example: first_year_money 150000,
                    ' next_year_money 100000, school_age 6 give ysum 650000; an input of 1300000
                    ' yields 300000 for the first year and 200000 for each later year.
                    ele_sch_val8_y1 = Math.Ceiling(input_val * CDbl(edu_mst_sch_dt(0).first_year_money) / ele_sch_val8_ysum)
                    ' Both amounts are rounded up separately, so the six slots can add to slightly
                    ' more than the input.
                    ele_sch_val8_y2 = Math.Ceiling(input_val * CDbl(edu_mst_sch_dt(0).next_year_money) / ele_sch_val8_ysum)
                End If
            ElseIf ele_sch_val8_dt(0).sch_status_mno = "大学" Or ele_sch_val8_dt(0).sch_status_mno = "高校" Or ele_sch_val8_dt(0).sch_status_mno = "中学校" Then
                '小学生が初任の場合金額をゼロにする

                ele_sch_val8_y1 = 0
                ' A child already past elementary school owes nothing here; the grade blocks below
                ' still run, but they copy only these zeros.
                ele_sch_val8_y2 = ele_sch_val8_y1
            Else
                '小学生が初任でない場合

                ' 学齢期間に分割した後、項目の比率で計算する　item_money / (学齢カウント - 進学学年　＋　１）
                ' １，２に分割し比率で計算
                ele_sch_val8_ysum = CDbl((edu_mst_sch_dt(0).first_year_money + edu_mst_sch_dt(0).next_year_money * (edu_mst_sch_dt(0).school_age - 1)))
                ' Taken when the status is empty or any other value than the four school kinds;
                ' this uses the same full-course ratio split as grade 1.
                ele_sch_val8_y1 = Math.Ceiling(input_val * CDbl(edu_mst_sch_dt(0).first_year_money) / ele_sch_val8_ysum)
                ele_sch_val8_y2 = Math.Ceiling(input_val * CDbl(edu_mst_sch_dt(0).next_year_money) / ele_sch_val8_ysum)
            End If

            ' Slot y6 is grade 1 and y1 is grade 6, so grade g fills slot 7 - g; base_ holds the
            ' unadjusted amount and next_ the amount grown by the increase rate.
            Dim ele_base_val8y1, ele_base_val8y2, ele_base_val8y3, ele_base_val8y4, ele_base_val8y5, ele_base_val8y6 As Double
            Dim next_bval8y1, next_bval8y2, next_bval8y3, next_bval8y4, next_bval8y5, next_bval8y6 As Double
            ' Years of growth applied to the slot being filled: 0 for the current grade, rising by
            ' one per later grade.
            Dim n_ As Double = 0
            ' A grade 6 child has only the final year left, stored ungrown in y1; y2 to y6 are set
            ' to 0.
            If ele_sch_val8_dt(0).sch_status_grade = 6 Then
                ele_base_val8y6 = 0
                next_bval8y6 = 0
                ele_base_val8y5 = 0
                next_bval8y5 = 0
                ele_base_val8y4 = 0
                next_bval8y4 = 0
                ele_base_val8y3 = 0
                next_bval8y3 = 0
                ele_base_val8y2 = 0
                next_bval8y2 = 0
                n_ = n_
                ele_base_val8y1 = ele_sch_val8_y2
                next_bval8y1 = (1 + incr_educ_per / 100) ^ n_ * ele_sch_val8_y2

            End If
            ' Grade 5 fills y2 with exponent 0 and y1 with exponent 1; earlier slots are zeroed.
            If ele_sch_val8_dt(0).sch_status_grade = 5 Then
                ele_base_val8y6 = 0
                next_bval8y6 = 0
                ele_base_val8y5 = 0
                next_bval8y5 = 0
                ele_base_val8y4 = 0
                next_bval8y4 = 0
                ele_base_val8y3 = 0
                next_bval8y3 = 0
                n_ = n_
                ele_base_val8y2 = ele_sch_val8_y2
                next_bval8y2 = (1 + incr_educ_per / 100) ^ n_ * ele_sch_val8_y2
                n_ += 1
                ele_base_val8y1 = ele_sch_val8_y2
                next_bval8y1 = (1 + incr_educ_per / 100) ^ n_ * ele_sch_val8_y2

            End If
            ' Example with grade 4, rate 2 and amount 100000: y3 gets 100000, y2 gets 102000, and
            ' y1 gets 104040; y4 to y6 stay 0.
            If ele_sch_val8_dt(0).sch_status_grade = 4 Then
                ele_base_val8y6 = 0
                next_bval8y6 = 0
                ele_base_val8y5 = 0
                next_bval8y5 = 0
                ele_base_val8y4 = 0
                next_bval8y4 = 0
                n_ = n_
                ele_base_val8y3 = ele_sch_val8_y2
                next_bval8y3 = (1 + incr_educ_per / 100) ^ n_ * ele_sch_val8_y2
                n_ += 1
                ele_base_val8y2 = ele_sch_val8_y2
                next_bval8y2 = (1 + incr_educ_per / 100) ^ n_ * ele_sch_val8_y2
                n_ += 1
                ele_base_val8y1 = ele_sch_val8_y2
                next_bval8y1 = (1 + incr_educ_per / 100) ^ n_ * ele_sch_val8_y2

            End If
            ' Grade 3 fills y4 to y1 with exponents 0 to 3.
            If ele_sch_val8_dt(0).sch_status_grade = 3 Then
                ele_base_val8y6 = 0
                next_bval8y6 = 0
                ele_base_val8y5 = 0
                next_bval8y5 = 0
                n_ = n_
                ele_base_val8y4 = ele_sch_val8_y2
                next_bval8y4 = (1 + incr_educ_per / 100) ^ n_ * ele_sch_val8_y2
                n_ += 1
                ele_base_val8y3 = ele_sch_val8_y2
                next_bval8y3 = (1 + incr_educ_per / 100) ^ n_ * ele_sch_val8_y2
                n_ += 1
                ele_base_val8y2 = ele_sch_val8_y2
                next_bval8y2 = (1 + incr_educ_per / 100) ^ n_ * ele_sch_val8_y2
                n_ += 1
                ele_base_val8y1 = ele_sch_val8_y2
                next_bval8y1 = (1 + incr_educ_per / 100) ^ n_ * ele_sch_val8_y2


            End If
            ' Grade 2 skips the grade 1 slot and fills y5 to y1 with exponents 0 to 4.
            If ele_sch_val8_dt(0).sch_status_grade = 2 Then ' １年の計算をして1年目を除外する
                ele_base_val8y6 = 0
                next_bval8y6 = 0
                n_ = n_
                ele_base_val8y5 = ele_sch_val8_y2
                next_bval8y5 = (1 + incr_educ_per / 100) ^ n_ * ele_sch_val8_y2
                n_ += 1
                ele_base_val8y4 = ele_sch_val8_y2
                next_bval8y4 = (1 + incr_educ_per / 100) ^ n_ * ele_sch_val8_y2
                n_ += 1
                ele_base_val8y3 = ele_sch_val8_y2
                next_bval8y3 = (1 + incr_educ_per / 100) ^ n_ * ele_sch_val8_y2
                n_ += 1
                ele_base_val8y2 = ele_sch_val8_y2
                next_bval8y2 = (1 + incr_educ_per / 100) ^ n_ * ele_sch_val8_y2
                n_ += 1
                ele_base_val8y1 = ele_sch_val8_y2
                next_bval8y1 = (1 + incr_educ_per / 100) ^ n_ * ele_sch_val8_y2

            End If

            ' Only this block and the age block below put the first-year amount into y6; every
            ' later slot uses the later-year amount.
            If ele_sch_val8_dt(0).sch_status_grade = 1 Then ' １年の計算を全体に入れる
                n_ = n_
                ele_base_val8y6 = ele_sch_val8_y1
                next_bval8y6 = (1 + incr_educ_per / 100) ^ n_ * ele_sch_val8_y1
                n_ += 1
                ele_base_val8y5 = ele_sch_val8_y2
                next_bval8y5 = (1 + incr_educ_per / 100) ^ n_ * ele_sch_val8_y2
                n_ += 1
                ele_base_val8y4 = ele_sch_val8_y2
                next_bval8y4 = (1 + incr_educ_per / 100) ^ n_ * ele_sch_val8_y2
                n_ += 1
                ele_base_val8y3 = ele_sch_val8_y2
                next_bval8y3 = (1 + incr_educ_per / 100) ^ n_ * ele_sch_val8_y2
                n_ += 1
                ele_base_val8y2 = ele_sch_val8_y2
                next_bval8y2 = (1 + incr_educ_per / 100) ^ n_ * ele_sch_val8_y2
                n_ += 1
                ele_base_val8y1 = ele_sch_val8_y2
                next_bval8y1 = (1 + incr_educ_per / 100) ^ n_ * ele_sch_val8_y2

            End If
            ' This block must stay after the grade blocks. When the child has no school status
            ' yet, or one before elementary school, it overwrites all six slots, so anything a
            ' grade block set is discarded. The growth exponent starts at the number of years
            ' until the age-7 start instead of at 0.
            If Not (ele_sch_val8_dt(0).sch_status_mno = "小学校" Or ele_sch_val8_dt(0).sch_status_mno = "大学" Or ele_sch_val8_dt(0).sch_status_mno = "高校" Or ele_sch_val8_dt(0).sch_status_mno = "中学校") Then '初任データの開始の場合

                ' The school-year age is built as plan year minus birth year, with April 1 as the
                ' boundary on both sides.
                Dim t_day As Double
                Dim a_year_brith As Double
                ' With no birthday stored, the age stays 0 before the plan-date adjustment, so the
                ' start exponent becomes 7 or 8.
                If Not fam_birthday(0).Isfam_birthdayNull Then
                    Dim str_bday As String() = Split(fam_birthday(0).fam_birthday, "/")
                    a_year_brith = CDbl(str_plan_date(0)) - CDbl(str_bday(0))
                    ' A birthday from January 1 to April 1 counts the child one school year older.
                    If (CDbl(str_bday(1)) = 4 And CDbl(str_bday(2)) = 1) Or (CDbl(str_bday(1)) < 4) Then
                        a_year_brith += 1
                    End If
                End If
                ' A plan date from January 1 to April 1 falls in the school year before, so one is
                ' taken off. Example: born in June, plan dated in September three calendar years
                ' later gives age 3.
                If (CDbl(str_plan_date(1)) = 4 And CDbl(str_plan_date(2)) = 1) Or (CDbl(str_plan_date(1)) < 4) Then
                    a_year_brith -= 1
                End If
                ' Years until elementary school starts at age 7; the age-3 example gives 4, so y6
                ' is grown by four years and y1 by nine.
                t_day = 7 - a_year_brith
                Dim int_t_day As Integer

                '７歳から教育であるが、初任の場合、年齢と期間に応じて初年度をコントロールする
                int_t_day = CInt(t_day)
                ' The growth exponent starts at the years until entry rather than at 0, so each
                ' slot is priced in the year it is actually paid.
                n_ = int_t_day
                ele_base_val8y6 = ele_sch_val8_y1
                next_bval8y6 = (1 + incr_educ_per / 100) ^ n_ * ele_sch_val8_y1
                n_ += 1
                ele_base_val8y5 = ele_sch_val8_y2
                next_bval8y5 = (1 + incr_educ_per / 100) ^ n_ * ele_sch_val8_y2
                n_ += 1
                ele_base_val8y4 = ele_sch_val8_y2
                next_bval8y4 = (1 + incr_educ_per / 100) ^ n_ * ele_sch_val8_y2
                n_ += 1
                ele_base_val8y3 = ele_sch_val8_y2
                next_bval8y3 = (1 + incr_educ_per / 100) ^ n_ * ele_sch_val8_y2
                n_ += 1
                ele_base_val8y2 = ele_sch_val8_y2
                next_bval8y2 = (1 + incr_educ_per / 100) ^ n_ * ele_sch_val8_y2
                n_ += 1
                ele_base_val8y1 = ele_sch_val8_y2
                next_bval8y1 = (1 + incr_educ_per / 100) ^ n_ * ele_sch_val8_y2

            End If
            ' Writes six base and six grown values to the education row identified by family,
            ' pattern, emergency pattern and child numbers. Any slot that no block assigned is
            ' still 0 from its declaration.
            Eme_chi_edu_tblTableAdapter.ele_val_up(ele_base_val8y6, ele_base_val8y5, ele_base_val8y4, ele_base_val8y3, ele_base_val8y2, ele_base_val8y1, next_bval8y6, next_bval8y5, next_bval8y4, next_bval8y3, next_bval8y2, next_bval8y1, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), ele_sch_val8_dt(0).emergency_pat_no, ele_sch_val8_dt(0).child_edu_no)
            Dim eme_chi_edu_total_dt As moneyDataSet.eme_chi_edu_tblDataTable
            ' Reads back the stored rows for this family and pattern; the third and fourth
            ' arguments are fixed values passed to the adapter query.
            eme_chi_edu_total_dt = Eme_chi_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 8, 2)
            Dim ele_balance_all_val, ele_balance_upall_val As Double
            If eme_chi_edu_total_dt.Rows.Count > 0 Then
                ' Each pass overwrites both totals, so the values kept come from the last row
                ' returned; with no rows both stay 0.
                For h As Integer = 0 To eme_chi_edu_total_dt.Rows.Count - 1
                    ele_balance_all_val = eme_chi_edu_total_dt(h).kind_school_val + eme_chi_edu_total_dt(h).ele_school_val + eme_chi_edu_total_dt(h).mid_school_val + eme_chi_edu_total_dt(h).high_school_val + eme_chi_edu_total_dt(h).univ_school_val
                    ' The grown total adds all 24 year slots across kindergarten to university and
                    ' rounds to a whole number, with halves rounded away from zero (2.5 becomes
                    ' 3).
                    ele_balance_upall_val = System.Math.Round(eme_chi_edu_total_dt(h).kind1_upval + eme_chi_edu_total_dt(h).kind2_upval + eme_chi_edu_total_dt(h).kind3_upval + eme_chi_edu_total_dt(h).kind4_upval + eme_chi_edu_total_dt(h).kind5_upval + eme_chi_edu_total_dt(h).kind6_upval _
                                                + eme_chi_edu_total_dt(h).ele1_upval + eme_chi_edu_total_dt(h).ele2_upval + eme_chi_edu_total_dt(h).ele3_upval + eme_chi_edu_total_dt(h).ele4_upval + eme_chi_edu_total_dt(h).ele5_upval + eme_chi_edu_total_dt(h).ele6_upval _
                                                + eme_chi_edu_total_dt(h).mid1_upval + eme_chi_edu_total_dt(h).mid2_upval + eme_chi_edu_total_dt(h).mid3_upval _
                                                + eme_chi_edu_total_dt(h).high1_upval + eme_chi_edu_total_dt(h).high2_upval + eme_chi_edu_total_dt(h).high3_upval _
                                                + eme_chi_edu_total_dt(h).uni1_upval + eme_chi_edu_total_dt(h).uni2_upval + eme_chi_edu_total_dt(h).uni3_upval + eme_chi_edu_total_dt(h).uni4_upval + eme_chi_edu_total_dt(h).uni5_upval + eme_chi_edu_total_dt(h).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' The Double totals are shown through implicit conversion to text.
            subeme_chi_edu_all_val_label8.Text = ele_balance_all_val
            subeme_chi_edu_all_upval_label8.Text = ele_balance_upall_val
            ' Both totals are stored on the same row that ele_val_up updated, keyed by that row's
            ' emergency pattern and child numbers.
            Eme_chi_edu_tblTableAdapter.all_val_up(ele_balance_all_val, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), ele_sch_val8_dt(0).emergency_pat_no, ele_sch_val8_dt(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(ele_balance_upall_val, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), ele_sch_val8_dt(0).emergency_pat_no, ele_sch_val8_dt(0).child_edu_no)
            ' cals gets the form's family and pattern controls before the call, and then receives
            ' the whole form, so its recalculation uses the current selection.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subeme_chi_edu_all_cal(Me)
        End If


    End Sub

    ''' <summary>
    ''' Runs when the middle school text box passes validation; it follows the elementary handler
    ''' step for step but has three year slots and age 13 as the entry point.
    ''' </summary>
    Private Sub subeme_chi_edu_mid_school_val2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_mid_school_val2.Validated
        '初等教育期間の項目金額と増加割合を参照にして、金額を求め、子供教育金額を更新する。
        ' 子供金額を計算して、小学校２，中学校２，高校１，私大２の部分を更新する。

        '----------------------------------------------------------------
        Me.Eme_chi_edu_tbl2_2BindingSource.EndEdit()
        ' Saves pending edits before the reads below, as in the elementary handler.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim mid_sch_val2_dt As moneyDataSet.eme_chi_edu_tbl2_2DataTable

        ' The middle school row supplies the school type, current status and grade, and the child
        ' number for the birthday lookup.
        mid_sch_val2_dt = Eme_chi_edu_tbl2_2TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim plan_date_ As moneyDataSet.fam_pat_tblDataTable
        plan_date_ = Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' The plan base date must be "year/month/day", because the age step reads all three parts.
        Dim str_plan_date As String() = Split(plan_date_(0).base_date, "/")

        Dim incr_per As moneyDataSet.increase_budget_pay_tblDataTable
        incr_per = Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' The yearly education increase percentage, applied as (1 + rate/100) raised to the years
        ' of growth.
        Dim incr_educ_per As Decimal = incr_per(0).education_up_per
        '-------------------------------------------------------------------------
        '生年月日の取得
        Dim fam_birthday As moneyDataSet.fam_stru_tblDataTable
        ' As in the elementary handler, the child is found through the education row's child
        ' number.
        fam_birthday = Fam_stru_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), mid_sch_val2_dt(0).child_edu_fs_no)


        '教育期間の比率で計算で３分した場合
        Dim mid_sch_val2_y1, mid_sch_val2_y2, mid_sch_val2_ysum As Double
        Dim input_val As Double
        ' Text that does not parse gives 0 and therefore zero amounts everywhere.
        Double.TryParse(subeme_chi_edu_mid_school_val2.Text, input_val)
        Dim sch_lab As String
        sch_lab = "中学校" + mid_sch_val2_dt(0).mid_school_mno
        Dim edu_mst_sch_dt As moneyDataSet.edu_mstDataTable
        ' The master row gives school_age, first_year_money and next_year_money for the middle
        ' school type; with no row the handler does nothing more.
        edu_mst_sch_dt = Edu_mstTableAdapter.GetData(sch_lab)
        If edu_mst_sch_dt.Rows.Count > 0 Then

            '中学校の選択中の場合
            If mid_sch_val2_dt(0).sch_status_mno = "中学校" Then
                '中学生の初任は1年の場合
                If mid_sch_val2_dt(0).sch_status_grade <> 1 Then
                    ' 学齢期間に分割して計算する　item_money / (学齢カウント - 進学学年　＋　１）
                    mid_sch_val2_y1 = Math.Ceiling(input_val / (CDbl((edu_mst_sch_dt(0).school_age - mid_sch_val2_dt(0).sch_status_grade + 1))))
                    ' Example: school_age 3, grade 2 and 200000 spread 100000 over each of the 2
                    ' remaining years, all as later-year amounts.
                    mid_sch_val2_y2 = mid_sch_val2_y1
                Else
                    ' 学齢期間に分割した後、項目の比率で計算する　item_money / (学齢カウント - 進学学年　＋　１）
                    ' １，２に分割し比率で計算
                    mid_sch_val2_ysum = CDbl((edu_mst_sch_dt(0).first_year_money + edu_mst_sch_dt(0).next_year_money * (edu_mst_sch_dt(0).school_age - 1)))
                    ' Example: first 200000, next 100000 and school_age 3 give ysum 400000; an
                    ' input of 800000 yields 400000 for the first year and 200000 for each of the
                    ' two later ones.
                    mid_sch_val2_y1 = Math.Ceiling(input_val * CDbl(edu_mst_sch_dt(0).first_year_money) / mid_sch_val2_ysum)
                    mid_sch_val2_y2 = Math.Ceiling(input_val * CDbl(edu_mst_sch_dt(0).next_year_money) / mid_sch_val2_ysum)


                End If
            ElseIf mid_sch_val2_dt(0).sch_status_mno = "大学" Or mid_sch_val2_dt(0).sch_status_mno = "高校" Then
                '中学生が初任の場合金額をゼロにする

                mid_sch_val2_y1 = 0
                ' High school or university status means middle school is over, so every slot the
                ' grade blocks fill gets 0.
                mid_sch_val2_y2 = mid_sch_val2_y1
            Else
                '中学生が初任でない場合

                ' 学齢期間に分割した後、項目の比率で計算する　item_money / (学齢カウント - 進学学年　＋　１）
                ' １，２に分割し比率で計算
                mid_sch_val2_ysum = CDbl((edu_mst_sch_dt(0).first_year_money + edu_mst_sch_dt(0).next_year_money * (edu_mst_sch_dt(0).school_age - 1)))
                ' Used for any status other than middle school, high school or university,
                ' including empty, kindergarten and elementary school.
                mid_sch_val2_y1 = Math.Ceiling(input_val * CDbl(edu_mst_sch_dt(0).first_year_money) / mid_sch_val2_ysum)
                mid_sch_val2_y2 = Math.Ceiling(input_val * CDbl(edu_mst_sch_dt(0).next_year_money) / mid_sch_val2_ysum)
            End If

            ' Slot y6 is grade 1, y5 is grade 2 and y4 is grade 3 of middle school; base_ holds
            ' the plain amounts and next_ the grown ones.
            Dim mid_base_val2y4, mid_base_val2y5, mid_base_val2y6 As Double
            Dim next_bval2y4, next_bval2y5, next_bval2y6 As Double
            ' Exponent for the current grade's slot, rising by one for each later year.
            Dim n_ As Double = 0
            ' Grade 3 leaves only y4, ungrown; y5 and y6 are zeroed.
            If mid_sch_val2_dt(0).sch_status_grade = 3 Then
                mid_base_val2y6 = 0
                next_bval2y6 = 0
                mid_base_val2y5 = 0
                next_bval2y5 = 0
                n_ = n_
                mid_base_val2y4 = mid_sch_val2_y2
                next_bval2y4 = (1 + incr_educ_per / 100) ^ n_ * mid_sch_val2_y2
            End If
            ' Grade 2 fills y5 with exponent 0 and y4 with exponent 1. Example: rate 3 and amount
            ' 100000 give 100000 and 103000.
            If mid_sch_val2_dt(0).sch_status_grade = 2 Then
                mid_base_val2y6 = 0
                next_bval2y6 = 0
                n_ = n_
                mid_base_val2y5 = mid_sch_val2_y2
                next_bval2y5 = (1 + incr_educ_per / 100) ^ n_ * mid_sch_val2_y2
                n_ += 1
                mid_base_val2y4 = mid_sch_val2_y2
                next_bval2y4 = (1 + incr_educ_per / 100) ^ n_ * mid_sch_val2_y2

            End If
            ' Grade 1 is the only grade block that uses the first-year amount, and it places it in
            ' y6.
            If mid_sch_val2_dt(0).sch_status_grade = 1 Then

                '１年の計算を全体に入れる
                n_ = n_
                mid_base_val2y6 = mid_sch_val2_y1
                next_bval2y6 = (1 + incr_educ_per / 100) ^ n_ * mid_sch_val2_y1
                n_ += 1
                mid_base_val2y5 = mid_sch_val2_y2
                next_bval2y5 = (1 + incr_educ_per / 100) ^ n_ * mid_sch_val2_y2
                n_ += 1
                mid_base_val2y4 = mid_sch_val2_y2
                next_bval2y4 = (1 + incr_educ_per / 100) ^ n_ * mid_sch_val2_y2

            End If
            ' This block is also taken while the child is in kindergarten or elementary school.
            ' sch_status_grade then holds that grade and may have fired a block above, so this
            ' block must stay last to overwrite all three slots. Example: a school-year age of 10
            ' gives a start exponent of 3, so grade 1 is grown by three years.
            If mid_sch_val2_dt(0).sch_status_mno = "" Or mid_sch_val2_dt(0).sch_status_mno = "幼稚園" Or mid_sch_val2_dt(0).sch_status_mno = "小学校" Then '初任データの開始と小学校の場合

                ' Same school-year age rule as the elementary handler: April 1 marks the boundary
                ' for both the birthday and the plan date.
                Dim t_day As Double
                Dim a_year_brith As Double
                ' A missing birthday leaves the age at 0 or -1, so the start exponent becomes 13
                ' or 14.
                If Not fam_birthday(0).Isfam_birthdayNull Then
                    Dim str_bday As String() = Split(fam_birthday(0).fam_birthday, "/")
                    a_year_brith = CDbl(str_plan_date(0)) - CDbl(str_bday(0))
                    If (CDbl(str_bday(1)) = 4 And CDbl(str_bday(2)) = 1) Or (CDbl(str_bday(1)) < 4) Then
                        a_year_brith += 1
                    End If
                End If
                If (CDbl(str_plan_date(1)) = 4 And CDbl(str_plan_date(2)) = 1) Or (CDbl(str_plan_date(1)) < 4) Then
                    a_year_brith -= 1
                End If
                ' Years until middle school begins at age 13; the result becomes the exponent for
                ' y6, and y5 and y4 follow with one and two years more.
                t_day = 13 - a_year_brith
                Dim int_t_day As Integer

                '１３歳から教育であるが、初任の場合、年齢と期間に応じて初年度をコントロールする
                int_t_day = CInt(t_day)
                '初任の場合、１年から計算する。
                n_ = int_t_day
                ' Fills all three slots, replacing whatever a grade block above wrote for a
                ' kindergarten or elementary grade.
                mid_base_val2y6 = mid_sch_val2_y1
                next_bval2y6 = (1 + incr_educ_per / 100) ^ n_ * mid_sch_val2_y1
                n_ += 1
                mid_base_val2y5 = mid_sch_val2_y2
                next_bval2y5 = (1 + incr_educ_per / 100) ^ n_ * mid_sch_val2_y2
                n_ += 1
                mid_base_val2y4 = mid_sch_val2_y2
                next_bval2y4 = (1 + incr_educ_per / 100) ^ n_ * mid_sch_val2_y2
            End If
            ' Writes three base and three grown values to the education row keyed by family,
            ' pattern, emergency pattern and child numbers.
            Eme_chi_edu_tblTableAdapter.mid_val_up(mid_base_val2y6, mid_base_val2y5, mid_base_val2y4, next_bval2y6, next_bval2y5, next_bval2y4, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), mid_sch_val2_dt(0).emergency_pat_no, mid_sch_val2_dt(0).child_edu_no)
            Dim eme_chi_edu_total_dt As moneyDataSet.eme_chi_edu_tblDataTable
            ' Reads back the stored rows under this handler's own fixed third and fourth
            ' arguments, which differ from the elementary handler's.
            eme_chi_edu_total_dt = Eme_chi_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 2, 2)
            Dim mid_balance_all_val, mid_balance_upall_val As Double
            If eme_chi_edu_total_dt.Rows.Count > 0 Then
                ' As before, only the last row's sums survive the loop; no rows leaves both totals
                ' at 0.
                For h As Integer = 0 To eme_chi_edu_total_dt.Rows.Count - 1
                    mid_balance_all_val = eme_chi_edu_total_dt(h).kind_school_val + eme_chi_edu_total_dt(h).ele_school_val + eme_chi_edu_total_dt(h).mid_school_val + eme_chi_edu_total_dt(h).high_school_val + eme_chi_edu_total_dt(h).univ_school_val
                    ' Adds every year slot from kindergarten to university and rounds to a whole
                    ' number, halves away from zero.
                    mid_balance_upall_val = System.Math.Round(eme_chi_edu_total_dt(h).kind1_upval + eme_chi_edu_total_dt(h).kind2_upval + eme_chi_edu_total_dt(h).kind3_upval + eme_chi_edu_total_dt(h).kind4_upval + eme_chi_edu_total_dt(h).kind5_upval + eme_chi_edu_total_dt(h).kind6_upval _
                                                + eme_chi_edu_total_dt(h).ele1_upval + eme_chi_edu_total_dt(h).ele2_upval + eme_chi_edu_total_dt(h).ele3_upval + eme_chi_edu_total_dt(h).ele4_upval + eme_chi_edu_total_dt(h).ele5_upval + eme_chi_edu_total_dt(h).ele6_upval _
                                                + eme_chi_edu_total_dt(h).mid1_upval + eme_chi_edu_total_dt(h).mid2_upval + eme_chi_edu_total_dt(h).mid3_upval _
                                                + eme_chi_edu_total_dt(h).high1_upval + eme_chi_edu_total_dt(h).high2_upval + eme_chi_edu_total_dt(h).high3_upval _
                                                + eme_chi_edu_total_dt(h).uni1_upval + eme_chi_edu_total_dt(h).uni2_upval + eme_chi_edu_total_dt(h).uni3_upval + eme_chi_edu_total_dt(h).uni4_upval + eme_chi_edu_total_dt(h).uni5_upval + eme_chi_edu_total_dt(h).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next

            End If
            ' These labels belong to this handler's stage and are separate from the elementary
            ' ones.
            subeme_chi_edu_all_val_label2.Text = mid_balance_all_val
            subeme_chi_edu_all_upval_label2.Text = mid_balance_upall_val

            ' Stores both totals on the row updated by mid_val_up.
            Eme_chi_edu_tblTableAdapter.all_val_up(mid_balance_all_val, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), mid_sch_val2_dt(0).emergency_pat_no, mid_sch_val2_dt(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(mid_balance_upall_val, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), mid_sch_val2_dt(0).emergency_pat_no, mid_sch_val2_dt(0).child_edu_no)
            ' Sets cals' family and pattern controls before the form-wide recalculation so it
            ' reads the same selection used here.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subeme_chi_edu_all_cal(Me)
        End If

    End Sub

End Class
