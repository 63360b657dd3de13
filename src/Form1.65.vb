' Recalculates and stores a child's high-school cost plan when one of two cost boxes on the form
' is left after an edit. Each Validated handler first commits the edit to the typed dataset and
' the database. It then reloads the plan row, the pattern's base date, the education growth rate,
' the child's birthday and the school master row for the chosen high-school type. It splits the
' entered total into a first-year amount and a later-year amount, grows each year by the rate
' compounded over the years before it, and saves both the flat and the grown figures. It then
' rereads the stored rows, shows their totals in two labels, saves those totals and passes the
' selection controls to cals for its subeme_chi_edu_all_cal step.
Imports Microsoft.VisualBasic.DateAndTime
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Math
Imports MONEY_BALANCE_PLANNING.moneyDataSet

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below can bind to these boxes; val4 and val5 each
    ''' drive their own handler.
    ''' </summary>
    Friend WithEvents subeme_chi_edu_high_school_val5 As System.Windows.Forms.TextBox
    Friend WithEvents subeme_chi_edu_high_school_val4 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs once the box has passed validation, which happens when focus leaves it with an accepted
    ''' value; every lookup below uses the text of plan_sel_family_no and sel_fami_pat_no as the
    ''' keys of the current family and pattern.
    ''' </summary>
    Private Sub subeme_chi_edu_high_school_val4_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_high_school_val4.Validated
        ' EndEdit pushes the typed value into the dataset row and UpdateAll writes it out. This
        ' must come first, because the GetData calls below read from the database and would
        ' otherwise see the old amount.
        Me.Eme_chi_edu_tbl2_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        ' Each of these lookups is indexed with (0), so the plan, pattern and growth-rate rows
        ' must exist; an empty result throws an index error instead of giving zero.
        Dim GetEme_chi_edu_tbl2Data As moneyDataSet.eme_chi_edu_tbl2_4DataTable = Me.Eme_chi_edu_tbl2_4TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim Fam_pat_tbl As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' The base date is split on "/" and is later read as year, month and day at indexes 0, 1
        ' and 2.
        Dim pat_base_y_temp As String() = Split(Fam_pat_tbl(0).base_date, "/")
        Dim sch_kind As moneyDataSet.edu_mstDataTable
        Dim Increase_budget_payData As moneyDataSet.increase_budget_pay_tblDataTable
        Dim Increase_budget_payDataRow As moneyDataSet.increase_budget_pay_tblRow
        Increase_budget_payData = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Increase_budget_payDataRow = Increase_budget_payData(0)
        ' The growth rate is a percentage: a stored 2 becomes a yearly factor of 1.02 below.
        Dim education_up_per_val As Decimal = Increase_budget_payDataRow.education_up_per
        Dim Fam_stru_tblData As moneyDataSet.fam_stru_tblDataTable
        ' Birthday row of the family member that the plan row points to through child_edu_fs_no.
        Fam_stru_tblData = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, GetEme_chi_edu_tbl2Data(0).child_edu_fs_no)
        Dim wday1_1_val As Double
        Dim wday2_2_val As Double
        ' The master key is the high-school label joined to high_school_mno. If no master row
        ' matches, the whole calculation is skipped and only the save at the top has taken effect.
        Dim sch_kind1 As String = "高校" + GetEme_chi_edu_tbl2Data(0).high_school_mno
        sch_kind = Edu_mstTableAdapter.GetData(sch_kind1)

        Dim high3_upval As Double
        Dim high2_upval As Double
        Dim high1_upval As Double
        Dim high3_val As Double
        Dim high2_val As Double
        Dim high1_val As Double

        Dim upval_mny As Double
        Dim all_chi_deta_rowval As Double
        Dim high_university_Data As moneyDataSet.eme_chi_edu_tblDataTable
        Dim i As Integer
        Dim school_yudesita As Double
        Dim pat_base_y As Double
        Dim student_up_kind As Integer
        If sch_kind.Rows.Count > 0 Then
            If GetEme_chi_edu_tbl2Data(0).sch_status_mno = "高校" Then
                ' Already past the first year: the entered total is spread evenly over the years
                ' left, school_age - grade + 1, and rounded up. Example: a total of 900000 with
                ' school_age 3 and grade 2 gives 2 years of 450000 each.
                If GetEme_chi_edu_tbl2Data(0).sch_status_grade <> 1 Then
                    wday1_1_val = Ceiling(high_school_amount(subeme_chi_edu_high_school_val4.Text) / Convert.ToDouble((sch_kind(0).school_age - GetEme_chi_edu_tbl2Data(0).sch_status_grade) + 1))
                    wday2_2_val = wday1_1_val
                Else
                    ' Weights the years by the master's cost profile, with first_year_money for
                    ' the first year plus next_year_money for each later year. Example: first
                    ' 500000, next 400000 and school_age 3 give a weight of 1300000.
                    school_yudesita = Convert.ToDouble(sch_kind(0).first_year_money + (sch_kind(0).next_year_money * (sch_kind(0).school_age - 1)))
                    ' With that weight and an entered total of 650000, the first year gets 650000
                    ' * 500000 / 1300000 = 250000 and each later year gets 200000. Ceiling rounds
                    ' each share up, so the shares can add up to slightly more than the total.
                    wday1_1_val = Ceiling(high_school_amount(subeme_chi_edu_high_school_val4.Text) * Convert.ToDouble(sch_kind(0).first_year_money) / school_yudesita)
                    wday2_2_val = Ceiling(high_school_amount(subeme_chi_edu_high_school_val4.Text) * Convert.ToDouble(sch_kind(0).next_year_money) / school_yudesita)
                End If
            ElseIf GetEme_chi_edu_tbl2Data(0).sch_status_mno = "大学" Then
                ' A child already at university gets zero for every high-school year.
                wday1_1_val = 0
                wday2_2_val = wday1_1_val
            Else
                ' Any other status, including not yet in school, uses the same weighting as a
                ' first-year high-school student.
                school_yudesita = Convert.ToDouble(sch_kind(0).first_year_money + (sch_kind(0).next_year_money * (sch_kind(0).school_age - 1)))
                wday1_1_val = Ceiling(high_school_amount(subeme_chi_edu_high_school_val4.Text) * Convert.ToDouble(sch_kind(0).first_year_money) / school_yudesita)
                wday2_2_val = Ceiling(high_school_amount(subeme_chi_edu_high_school_val4.Text) * Convert.ToDouble(sch_kind(0).next_year_money) / school_yudesita)
            End If

            ' Exponent for compounding, raised by one for each later year. high3 holds the
            ' earliest year computed and high1 the last; the upval fields keep flat amounts and
            ' the val fields keep grown ones.
            Dim student_up_sum As Double = 0
            ' Third year: only the one remaining year is filled, at exponent 0, so its grown value
            ' equals its flat value, and the two earlier slots are cleared.
            If GetEme_chi_edu_tbl2Data(0).sch_status_grade = 3 Then
                high3_upval = 0
                high3_val = 0
                high2_upval = 0
                high2_val = 0
                student_up_sum = student_up_sum
                high1_upval = wday2_2_val
                high1_val = (1 + education_up_per_val / 100) ^ student_up_sum * wday2_2_val
            End If
            ' Second year: two years remain, at exponents 0 and 1. Example: a rate of 2 and an
            ' amount of 400000 give 400000 and 408000.
            If GetEme_chi_edu_tbl2Data(0).sch_status_grade = 2 Then
                high3_upval = 0
                high3_val = 0
                student_up_sum = student_up_sum
                high2_upval = wday2_2_val
                high2_val = (1 + education_up_per_val / 100) ^ student_up_sum * wday2_2_val
                student_up_sum = student_up_sum + 1
                high1_upval = wday2_2_val
                high1_val = (1 + education_up_per_val / 100) ^ student_up_sum * wday2_2_val
            End If
            ' First year: all three years are filled, the first with the first-year amount and the
            ' other two with the later-year amount, at exponents 0, 1 and 2.
            If GetEme_chi_edu_tbl2Data(0).sch_status_grade = 1 Then
                student_up_sum = student_up_sum
                high3_upval = wday1_1_val
                high3_val = (1 + education_up_per_val / 100) ^ student_up_sum * wday1_1_val
                student_up_sum = student_up_sum + 1
                high2_upval = wday2_2_val
                high2_val = (1 + education_up_per_val / 100) ^ student_up_sum * wday2_2_val
                student_up_sum = student_up_sum + 1
                high1_upval = wday2_2_val
                high1_val = (1 + education_up_per_val / 100) ^ student_up_sum * wday2_2_val
            End If

            ' Not yet in high school (no status, or kindergarten, elementary or junior high): this
            ' block runs after the grade blocks and replaces their figures, and the exponent
            ' starts at the number of years until high-school entry.
            If GetEme_chi_edu_tbl2Data(0).sch_status_mno = "" Or
               GetEme_chi_edu_tbl2Data(0).sch_status_mno = "幼稚園" Or
               GetEme_chi_edu_tbl2Data(0).sch_status_mno = "小学校" Or
               GetEme_chi_edu_tbl2Data(0).sch_status_mno = "中学校" Then
                ' Age is counted in school years: the base year minus the birth year, plus one for
                ' a birthday in January through March or on April 1. Without a birthday,
                ' pat_base_y stays 0.
                If Not Fam_stru_tblData(0).Isfam_birthdayNull Then
                    Dim pat_birth As String = Fam_stru_tblData(0).fam_birthday
                    Dim v_fam_birthday As String() = Split(pat_birth, "/")
                    pat_base_y = CDbl(pat_base_y_temp(0)) - CDbl(v_fam_birthday(0))  '基準日の年と生年月日年の差

                    If (v_fam_birthday(1) = 4 And v_fam_birthday(2) = 1) Or v_fam_birthday(1) < 4 Then
                        pat_base_y = pat_base_y + 1
                    End If
                End If
                ' A base date on or before April 1 still counts as the previous school year, so
                ' one year is taken off. Example: a year difference of 10, birth month 5 and base
                ' month 6 leave 10.
                If (pat_base_y_temp(1) = 4 And pat_base_y_temp(2) = 1) Or pat_base_y_temp(1) < 4 Then
                    pat_base_y = pat_base_y - 1
                End If

                ' 16 minus the school-year age gives the exponent for the first high-school year.
                ' With the age of 10 above, the three years are grown by the factor raised to 6, 7
                ' and 8. A missing birthday leaves the age at 0 or -1, which gives 16 or 17.
                student_up_kind = 16 - pat_base_y
                student_up_sum = student_up_kind
                high3_upval = wday1_1_val
                high3_val = (1 + education_up_per_val / 100) ^ student_up_sum * wday1_1_val
                student_up_sum = student_up_sum + 1
                high2_upval = wday2_2_val
                high2_val = (1 + education_up_per_val / 100) ^ student_up_sum * wday2_2_val
                student_up_sum = student_up_sum + 1
                high1_upval = wday2_2_val
                high1_val = (1 + education_up_per_val / 100) ^ student_up_sum * wday2_2_val
            End If

            ' Writes all six figures to the plan row keyed by family, pattern, emergency_pat_no
            ' and child_edu_no. This comes before the reread so the totals include them.
            Me.Eme_chi_edu_tblTableAdapter.high_val_up(high3_upval, high2_upval, high1_upval, high3_val, high2_val, high1_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, GetEme_chi_edu_tbl2Data(0).emergency_pat_no, GetEme_chi_edu_tbl2Data(0).child_edu_no)

            ' Rereads the stored rows. The third argument matches this box's suffix; the val5
            ' handler passes 5.
            high_university_Data = Me.Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 4, 2)
            If high_university_Data.Rows.Count > 0 Then
                ' Each pass overwrites both totals, so the labels and saves below take the last
                ' row's figures; with no rows they stay 0.
                For i = 0 To high_university_Data.Rows.Count - 1
                    ' Sum of the flat amounts stored for each school stage.
                    all_chi_deta_rowval = high_university_Data(i).kind_school_val + high_university_Data(i).ele_school_val + high_university_Data(i).mid_school_val + high_university_Data(i).high_school_val + high_university_Data(i).univ_school_val
                    ' Adds every yearly grown field across all stages and rounds to a whole unit,
                    ' with halves going away from zero: 1234.5 becomes 1235.
                    upval_mny = Math.Round(high_university_Data(i).kind1_upval + high_university_Data(i).kind2_upval + high_university_Data(i).kind3_upval + high_university_Data(i).kind4_upval + high_university_Data(i).kind5_upval + high_university_Data(i).kind6_upval + high_university_Data(i).ele1_upval + high_university_Data(i).ele2_upval + high_university_Data(i).ele3_upval + high_university_Data(i).ele4_upval + high_university_Data(i).ele5_upval + high_university_Data(i).ele6_upval + high_university_Data(i).mid1_upval + high_university_Data(i).mid2_upval + high_university_Data(i).mid3_upval + high_university_Data(i).high1_upval + high_university_Data(i).high2_upval + high_university_Data(i).high3_upval + high_university_Data(i).uni1_upval + high_university_Data(i).uni2_upval + high_university_Data(i).uni3_upval + high_university_Data(i).uni4_upval + high_university_Data(i).uni5_upval + high_university_Data(i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If

            subeme_chi_edu_all_val_label4.Text = all_chi_deta_rowval
            subeme_chi_edu_all_upval_label4.Text = upval_mny

            ' Both totals go back to the same plan row that high_val_up updated.
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(all_chi_deta_rowval, plan_sel_family_no.Text, sel_fami_pat_no.Text, GetEme_chi_edu_tbl2Data(0).emergency_pat_no, GetEme_chi_edu_tbl2Data(0).child_edu_no)
            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(upval_mny, plan_sel_family_no.Text, sel_fami_pat_no.Text, GetEme_chi_edu_tbl2Data(0).emergency_pat_no, GetEme_chi_edu_tbl2Data(0).child_edu_no)

            ' cals gets the same selection controls before subeme_chi_edu_all_cal runs with this
            ' form, so that step reads the same family and pattern.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subeme_chi_edu_all_cal(Me)
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the val4 handler, using the _5 binding source, adapter and labels, and passing
    ''' 5 when rereading.
    ''' </summary>
    Private Sub subeme_chi_edu_high_school_val5_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_high_school_val5.Validated
        ' The commit must come before any read here too, or the reread plan row would still carry
        ' the previous amount.
        Me.Eme_chi_edu_tbl2_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Dim GetEme_chi_edu_tbl2Data As moneyDataSet.eme_chi_edu_tbl2_5DataTable = Me.Eme_chi_edu_tbl2_5TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim Fam_pat_tbl As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim pat_base_y_temp As String() = Split(Fam_pat_tbl(0).base_date, "/")
        Dim sch_kind As moneyDataSet.edu_mstDataTable
        Dim Increase_budget_payData As moneyDataSet.increase_budget_pay_tblDataTable
        Dim Increase_budget_payDataRow As moneyDataSet.increase_budget_pay_tblRow
        Increase_budget_payData = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Increase_budget_payDataRow = Increase_budget_payData(0)
        Dim education_up_per_val As Decimal = Increase_budget_payDataRow.education_up_per
        Dim Fam_stru_tblData As moneyDataSet.fam_stru_tblDataTable
        ' child_edu_fs_no comes from the _5 plan row, so the birthday used may belong to a
        ' different child than in the val4 handler.
        Fam_stru_tblData = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, GetEme_chi_edu_tbl2Data(0).child_edu_fs_no)
        Dim wday1_1_val As Double
        Dim wday2_2_val As Double
        Dim sch_kind1 As String = "高校" + GetEme_chi_edu_tbl2Data(0).high_school_mno
        ' With no master row for this high-school type, nothing below runs and the labels keep
        ' their earlier text.
        sch_kind = Edu_mstTableAdapter.GetData(sch_kind1)

        Dim high3_upval As Double
        Dim high2_upval As Double
        Dim high1_upval As Double
        Dim high3_val As Double
        Dim high2_val As Double
        Dim high1_val As Double

        Dim upval_mny As Double
        Dim all_chi_deta_rowval As Double
        Dim high_university_Data As moneyDataSet.eme_chi_edu_tblDataTable
        Dim i As Integer
        Dim school_yudesita As Double
        Dim pat_base_y As Double
        Dim student_up_kind As Integer
        If sch_kind.Rows.Count > 0 Then
            If GetEme_chi_edu_tbl2Data(0).sch_status_mno = "高校" Then
                If GetEme_chi_edu_tbl2Data(0).sch_status_grade <> 1 Then
                    ' The remaining years are counted inclusively: grade 3 of a 3-year course
                    ' leaves one year, which takes the whole total.
                    wday1_1_val = Ceiling(high_school_amount(subeme_chi_edu_high_school_val5.Text) / Convert.ToDouble((sch_kind(0).school_age - GetEme_chi_edu_tbl2Data(0).sch_status_grade) + 1))
                    wday2_2_val = wday1_1_val
                Else
                    school_yudesita = Convert.ToDouble(sch_kind(0).first_year_money + (sch_kind(0).next_year_money * (sch_kind(0).school_age - 1)))
                    wday1_1_val = Ceiling(high_school_amount(subeme_chi_edu_high_school_val5.Text) * Convert.ToDouble(sch_kind(0).first_year_money) / school_yudesita)
                    wday2_2_val = Ceiling(high_school_amount(subeme_chi_edu_high_school_val5.Text) * Convert.ToDouble(sch_kind(0).next_year_money) / school_yudesita)
                End If
            ElseIf GetEme_chi_edu_tbl2Data(0).sch_status_mno = "大学" Then
                wday1_1_val = 0
                wday2_2_val = wday1_1_val
            Else
                ' Shares the weighting with first-year students, so a child not yet enrolled is
                ' planned as starting from the first year.
                school_yudesita = Convert.ToDouble(sch_kind(0).first_year_money + (sch_kind(0).next_year_money * (sch_kind(0).school_age - 1)))
                wday1_1_val = Ceiling(high_school_amount(subeme_chi_edu_high_school_val5.Text) * Convert.ToDouble(sch_kind(0).first_year_money) / school_yudesita)
                wday2_2_val = Ceiling(high_school_amount(subeme_chi_edu_high_school_val5.Text) * Convert.ToDouble(sch_kind(0).next_year_money) / school_yudesita)
            End If

            Dim student_up_sum As Double = 0
            ' The grade blocks are independent Ifs; a grade outside 1 to 3 matches none of them
            ' and leaves all six figures at 0 unless the pre-high-school block below fills them.
            If GetEme_chi_edu_tbl2Data(0).sch_status_grade = 3 Then
                high3_upval = 0
                high3_val = 0
                high2_upval = 0
                high2_val = 0
                student_up_sum = student_up_sum
                high1_upval = wday2_2_val
                high1_val = (1 + education_up_per_val / 100) ^ student_up_sum * wday2_2_val
            End If
            If GetEme_chi_edu_tbl2Data(0).sch_status_grade = 2 Then
                high3_upval = 0
                high3_val = 0
                student_up_sum = student_up_sum
                high2_upval = wday2_2_val
                high2_val = (1 + education_up_per_val / 100) ^ student_up_sum * wday2_2_val
                student_up_sum = student_up_sum + 1
                high1_upval = wday2_2_val
                high1_val = (1 + education_up_per_val / 100) ^ student_up_sum * wday2_2_val
            End If
            If GetEme_chi_edu_tbl2Data(0).sch_status_grade = 1 Then
                student_up_sum = student_up_sum
                high3_upval = wday1_1_val
                high3_val = (1 + education_up_per_val / 100) ^ student_up_sum * wday1_1_val
                student_up_sum = student_up_sum + 1
                high2_upval = wday2_2_val
                high2_val = (1 + education_up_per_val / 100) ^ student_up_sum * wday2_2_val
                student_up_sum = student_up_sum + 1
                high1_upval = wday2_2_val
                high1_val = (1 + education_up_per_val / 100) ^ student_up_sum * wday2_2_val
            End If

            If GetEme_chi_edu_tbl2Data(0).sch_status_mno = "" Or
               GetEme_chi_edu_tbl2Data(0).sch_status_mno = "幼稚園" Or
               GetEme_chi_edu_tbl2Data(0).sch_status_mno = "小学校" Or
               GetEme_chi_edu_tbl2Data(0).sch_status_mno = "中学校" Then
                ' The year offset comes from the birthday only when one is stored; the base-date
                ' adjustment below applies in both cases.
                If Not Fam_stru_tblData(0).Isfam_birthdayNull Then
                    Dim pat_birth As String = Fam_stru_tblData(0).fam_birthday
                    Dim v_fam_birthday As String() = Split(pat_birth, "/")
                    pat_base_y = CDbl(pat_base_y_temp(0)) - CDbl(v_fam_birthday(0))  '基準日の年と生年月日年の差

                    If (v_fam_birthday(1) = 4 And v_fam_birthday(2) = 1) Or v_fam_birthday(1) < 4 Then
                        pat_base_y = pat_base_y + 1
                    End If
                End If
                If (pat_base_y_temp(1) = 4 And pat_base_y_temp(2) = 1) Or pat_base_y_temp(1) < 4 Then
                    pat_base_y = pat_base_y - 1
                End If

                ' Integer result, since both parts are whole years.
                student_up_kind = 16 - pat_base_y
                student_up_sum = student_up_kind
                high3_upval = wday1_1_val
                high3_val = (1 + education_up_per_val / 100) ^ student_up_sum * wday1_1_val
                student_up_sum = student_up_sum + 1
                high2_upval = wday2_2_val
                high2_val = (1 + education_up_per_val / 100) ^ student_up_sum * wday2_2_val
                student_up_sum = student_up_sum + 1
                high1_upval = wday2_2_val
                high1_val = (1 + education_up_per_val / 100) ^ student_up_sum * wday2_2_val
            End If

            ' Saved before the totals are reread, for the same reason as in the val4 handler.
            Me.Eme_chi_edu_tblTableAdapter.high_val_up(high3_upval, high2_upval, high1_upval, high3_val, high2_val, high1_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, GetEme_chi_edu_tbl2Data(0).emergency_pat_no, GetEme_chi_edu_tbl2Data(0).child_edu_no)

            high_university_Data = Me.Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 5, 2)
            If high_university_Data.Rows.Count > 0 Then
                For i = 0 To high_university_Data.Rows.Count - 1
                    all_chi_deta_rowval = high_university_Data(i).kind_school_val + high_university_Data(i).ele_school_val + high_university_Data(i).mid_school_val + high_university_Data(i).high_school_val + high_university_Data(i).univ_school_val
                    ' The same rounding as in the val4 handler, so both labels show whole units.
                    upval_mny = Math.Round(high_university_Data(i).kind1_upval + high_university_Data(i).kind2_upval + high_university_Data(i).kind3_upval + high_university_Data(i).kind4_upval + high_university_Data(i).kind5_upval + high_university_Data(i).kind6_upval + high_university_Data(i).ele1_upval + high_university_Data(i).ele2_upval + high_university_Data(i).ele3_upval + high_university_Data(i).ele4_upval + high_university_Data(i).ele5_upval + high_university_Data(i).ele6_upval + high_university_Data(i).mid1_upval + high_university_Data(i).mid2_upval + high_university_Data(i).mid3_upval + high_university_Data(i).high1_upval + high_university_Data(i).high2_upval + high_university_Data(i).high3_upval + high_university_Data(i).uni1_upval + high_university_Data(i).uni2_upval + high_university_Data(i).uni3_upval + high_university_Data(i).uni4_upval + high_university_Data(i).uni5_upval + high_university_Data(i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If

            subeme_chi_edu_all_val_label5.Text = all_chi_deta_rowval
            subeme_chi_edu_all_upval_label5.Text = upval_mny

            Me.Eme_chi_edu_tblTableAdapter.all_val_up(all_chi_deta_rowval, plan_sel_family_no.Text, sel_fami_pat_no.Text, GetEme_chi_edu_tbl2Data(0).emergency_pat_no, GetEme_chi_edu_tbl2Data(0).child_edu_no)
            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(upval_mny, plan_sel_family_no.Text, sel_fami_pat_no.Text, GetEme_chi_edu_tbl2Data(0).emergency_pat_no, GetEme_chi_edu_tbl2Data(0).child_edu_no)

            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            ' Runs last, after both totals are saved, so it sees this box's updated figures.
            cals.subeme_chi_edu_all_cal(Me)
        End If
    End Sub

    '高校の教育費の欄の額（空欄や数字でない時は 0）
    Private Function high_school_amount(ByVal text As String) As Double
        ' IsNumeric is checked before CDbl because CDbl would throw on text such as an empty box.
        ' Anything that is not numeric counts as 0, so clearing the box plans no cost.
        If IsNumeric(text) Then
            Return CDbl(text)
        End If
        Return 0
    End Function
End Class
