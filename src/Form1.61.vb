' Recalculates one child's middle-school costs in an emergency education plan after either of two
' amount boxes passes validation. Each handler saves pending edits and reloads the child's row,
' the base date, the education increase rate, the child's birthday and the matching rate row. It
' splits the entered total into three yearly amounts and inflates each by the rate compounded over
' the years until that year. It then writes the six amounts, stores and shows the row totals, and
' finally hands the selection boxes to cals. The two handlers differ only in the table, labels and
' query arguments they use.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that the Handles clauses below can bind each box's Validated event.
    ''' </summary>
    Friend WithEvents subeme_chi_edu_mid_school_val4 As System.Windows.Forms.TextBox
    Friend WithEvents subeme_chi_edu_mid_school_val3 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs for the third sub-table; the val4 handler below repeats this logic step for step, so
    ''' any change here must be made there too.
    ''' </summary>
    Private Sub subeme_chi_edu_mid_school_val3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_mid_school_val3.Validated
        Dim child_school_year As Double
        Dim d2 As Integer
        Dim child_age As Double
        Dim start_year As Integer
        ' EndEdit pushes the box's pending value into the dataset, and UpdateAll writes it to the
        ' database, so the GetData calls below read the value just typed.
        Eme_chi_edu_tbl2_3BindingSource.EndEdit()
        TableAdapterManager.UpdateAll(MoneyDataSet)

        Dim eme_chi_edu_tbl2_3DAt As moneyDataSet.eme_chi_edu_tbl2_3DataTable
        ' Only Item(0) of each loaded table is used, so an empty result for this plan and pattern
        ' throws at the first Item(0).
        eme_chi_edu_tbl2_3DAt = eme_chi_edu_tbl2_3TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim fam_pat_tblDat As moneyDataSet.fam_pat_tblDataTable
        fam_pat_tblDat = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim datesplit() As String
        ' Splits the base date on "/"; the later code treats part 0 as the year, part 1 as the
        ' month and part 2 as the day, and CDbl throws if a part is missing or not numeric.
        datesplit = Split(fam_pat_tblDat.Item(0).base_date, "/")
        Dim up_per2 As Decimal
        Dim increase_budget_pay_tblDAt As moneyDataSet.increase_budget_pay_tblDataTable
        increase_budget_pay_tblDAt = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        ' A percentage; it is divided by 100 before it is used as a yearly growth factor.
        up_per2 = increase_budget_pay_tblDAt.Item(0).education_up_per

        Dim fam_stru_tblDat As moneyDataSet.fam_stru_tblDataTable
        fam_stru_tblDat = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl2_3DAt.Item(0).child_edu_fs_no)

        Dim edu_mstDat As moneyDataSet.edu_mstDataTable
        '別表の金額を参照する
        Dim moneyDAt, moneyDAt2, moneyDAt3 As Double
        Dim moneyDAt4, moneyDAt5, moneyDAt6, moneyDAt7, moneyDAt8 As Double
        Dim input_val As Double
        ' If the text does not parse, input_val stays 0, so every amount written below becomes
        ' zero.
        Double.TryParse(Me.subeme_chi_edu_mid_school_val3.Text, input_val)
        moneyDAt = 0
        moneyDAt2 = 0
        moneyDAt3 = 0
        Dim sch_name As String
        sch_name = "中学校"
        ' The rate row key is the fixed prefix plus the row's mid_school_mno. If no rate row
        ' matches, nothing after this point runs, although the save above has already happened.
        sch_name = sch_name + eme_chi_edu_tbl2_3DAt.Item(0).mid_school_mno
        edu_mstDat = edu_mstTableAdapter.GetData(sch_name)

        If edu_mstDat.Rows.Count > 0 Then

            If eme_chi_edu_tbl2_3DAt.Item(0).sch_status_mno = "中学校" Then
                Dim school_pri_year1_money As Double
                ' Grade 1, or a status other than this level, takes the whole course ahead. A
                ' later grade spreads the entry evenly over the remaining years: with school_age 3
                ' and grade 2, 500 becomes Ceiling(500 / 2) = 250 for each year.
                If eme_chi_edu_tbl2_3DAt.Item(0).sch_status_grade <> 1 Then
                    '入学でない場合
                    moneyDAt = Math.Ceiling(input_val / CDbl(Decimal.Subtract(edu_mstDat.Item(0).school_age, eme_chi_edu_tbl2_3DAt.Item(0).sch_status_grade) + 1))
                    ' In the even split the entry year and the later years get the same amount.
                    moneyDAt2 = moneyDAt
                Else
                    ' Otherwise the amount is split in the rate table's proportions. With first
                    ' 150, next 100 and school_age 3, the total is 350, so 700 entered gives 300
                    ' for entry and 200 for each later year. Because of rounding up, the yearly
                    ' amounts can add to slightly more than the entry.
                    school_pri_year1_money = edu_mstDat.Item(0).first_year_money + edu_mstDat.Item(0).next_year_money * (edu_mstDat.Item(0).school_age - 1)
                    moneyDAt = Math.Ceiling(input_val * edu_mstDat.Item(0).first_year_money / school_pri_year1_money)
                    moneyDAt2 = Math.Ceiling(input_val * edu_mstDat.Item(0).next_year_money / school_pri_year1_money)
                End If
            ElseIf eme_chi_edu_tbl2_3DAt.Item(0).sch_status_mno = "大学" Or eme_chi_edu_tbl2_3DAt.Item(0).sch_status_mno = "高校" Then
                ' For these statuses both base amounts are zero, so every slot written below is
                ' zero.
                moneyDAt = 0
                moneyDAt2 = moneyDAt
            Else
                ' Unset, kindergarten and elementary statuses use the same proportional split as
                ' grade 1, since all three years still lie ahead.
                Dim school_pri_year1_money As Double
                school_pri_year1_money = edu_mstDat.Item(0).first_year_money + edu_mstDat.Item(0).next_year_money * (edu_mstDat.Item(0).school_age - 1)
                moneyDAt = Math.Ceiling(input_val * edu_mstDat.Item(0).first_year_money / school_pri_year1_money)
                moneyDAt2 = Math.Ceiling(input_val * edu_mstDat.Item(0).next_year_money / school_pri_year1_money)
            End If

            Dim child_cars_up_per As Decimal
            child_cars_up_per = up_per2
            ' Exponent 0 means the current year's amount is not inflated; each later year adds
            ' one.
            child_school_year = 0
            ' Slots 4 and 5 are year one, 6 and 7 year two, and 3 and 8 year three, each as a
            ' plain and an inflated amount. Years already passed are zeroed. These grade checks
            ' ignore sch_status_mno. For an unset, kindergarten or elementary status, the block
            ' after them overwrites all six slots, so it must stay last.
            If eme_chi_edu_tbl2_3DAt.Item(0).sch_status_grade = 3 Then
                ' Grade 3 leaves only the last year, with exponent 0, so slot 8 equals slot 3.
                moneyDAt4 = 0
                moneyDAt5 = 0
                moneyDAt6 = 0
                moneyDAt7 = 0

                child_school_year = child_school_year
                moneyDAt3 = moneyDAt2
                moneyDAt8 = Math.Pow(1 + child_cars_up_per / 100, child_school_year) * moneyDAt2
            End If

            ' Grade 2 keeps the second year at exponent 0 and the third at exponent 1. For
            ' example, 200 at 2% gives 200 and 204.
            If eme_chi_edu_tbl2_3DAt.Item(0).sch_status_grade = 2 Then
                moneyDAt4 = 0
                moneyDAt5 = 0


                child_school_year = child_school_year

                moneyDAt6 = moneyDAt2
                moneyDAt7 = Math.Pow(1 + child_cars_up_per / 100, child_school_year) * moneyDAt2
                child_school_year = child_school_year + 1
                moneyDAt3 = moneyDAt2
                moneyDAt8 = Math.Pow(1 + child_cars_up_per / 100, child_school_year) * moneyDAt2
            End If
            ' Grade 1 uses exponents 0, 1 and 2. For example, 300 and 200 at 2% give 300, 204 and
            ' 208.08. A grade other than 1 to 3 leaves every slot at zero unless the block below
            ' runs.
            If eme_chi_edu_tbl2_3DAt.Item(0).sch_status_grade = 1 Then

                child_school_year = child_school_year

                moneyDAt4 = moneyDAt
                moneyDAt5 = Math.Pow(1 + child_cars_up_per / 100, child_school_year) * moneyDAt

                child_school_year = child_school_year + 1

                moneyDAt6 = moneyDAt2

                moneyDAt7 = Math.Pow(1 + child_cars_up_per / 100, child_school_year) * moneyDAt2

                child_school_year = child_school_year + 1
                moneyDAt3 = moneyDAt2
                moneyDAt8 = Math.Pow(1 + child_cars_up_per / 100, child_school_year) * moneyDAt2
            End If

            If eme_chi_edu_tbl2_3DAt.Item(0).sch_status_mno = "" Or eme_chi_edu_tbl2_3DAt.Item(0).sch_status_mno = "幼稚園" Or eme_chi_edu_tbl2_3DAt.Item(0).sch_status_mno = "小学校" Then
                ' With no birthday, child_age stays at its initial 0, so the start year becomes
                ' 13, or 14 after the base date adjustment.
                If Not fam_stru_tblDat.Item(0).Isfam_birthdayNull() Then
                    Dim birthsplit() As String
                    Dim birthday_str As String = fam_stru_tblDat.Item(0).fam_birthday
                    birthsplit = Split(birthday_str, "/")
                    ' The age counts school years. VB's And binds tighter than Or, so one is added
                    ' when the birth falls in months 1 to 3 or on day 1 of month 4.
                    child_age = CDbl(datesplit(0)) - CDbl(birthsplit(0))
                    If CDbl(birthsplit(1)) = 4 And CDbl(birthsplit(2)) = 1 Or CDbl(birthsplit(1)) < 4 Then
                        child_age = child_age + 1
                    End If
                End If
                ' A base date in months 1 to 3 or on day 1 of month 4 subtracts one. Example:
                ' birth in month 6, base in month 5, ten years apart: child_age 10, start year 3.
                If CDbl(datesplit(1)) = 4 And CDbl(datesplit(2)) = 1 Or CDbl(datesplit(1)) < 4 Then
                    child_age = child_age - 1
                End If
                ' The start year becomes the first exponent, so in that example the three years
                ' are inflated by the rate to the powers 3, 4 and 5. An older child gives zero or
                ' negative exponents.
                start_year = CInt(13 - child_age)
                child_school_year = start_year

                moneyDAt4 = moneyDAt
                moneyDAt5 = Math.Pow(1 + child_cars_up_per / 100, child_school_year) * moneyDAt

                child_school_year = child_school_year + 1

                moneyDAt6 = moneyDAt2
                moneyDAt7 = Math.Pow(1 + child_cars_up_per / 100, child_school_year) * moneyDAt2

                child_school_year = child_school_year + 1
                moneyDAt3 = moneyDAt2
                moneyDAt8 = Math.Pow(1 + child_cars_up_per / 100, child_school_year) * moneyDAt2
            End If

            ' Arguments go in slot order 4, 6, 3 (plain years one to three), then 5, 7, 8
            ' (inflated), keyed by the plan, the pattern and the loaded row's emergency_pat_no and
            ' child_edu_no.
            Eme_chi_edu_tblTableAdapter.mid_val_up(CDec(moneyDAt4), CDec(moneyDAt6), CDec(moneyDAt3), CDec(moneyDAt5), CDec(moneyDAt7), CDec(moneyDAt8), plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl2_3DAt.Item(0).emergency_pat_no, eme_chi_edu_tbl2_3DAt.Item(0).child_edu_no)
            Dim all_val_up_table As moneyDataSet.eme_chi_edu_tblDataTable
            Dim all_val_up, upval_sum As Double
            all_val_up = 0
            upval_sum = 0
            ' This read follows the write above. The 3 and 2 arguments differ from the val4
            ' handler, which passes 4 and 2.
            all_val_up_table = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 3, 2)
            If all_val_up_table.Rows.Count > 0 Then
                ' Each pass replaces both totals rather than adding to them, so after the loop
                ' they hold the last row's sums, and they stay 0 when no rows come back.
                For d2 = 0 To all_val_up_table.Rows.Count - 1
                    ' Sums the five plain per-level amounts without rounding.
                    all_val_up = all_val_up_table.Item(d2).kind_school_val + all_val_up_table.Item(d2).ele_school_val + all_val_up_table.Item(d2).mid_school_val + all_val_up_table.Item(d2).high_school_val + all_val_up_table.Item(d2).univ_school_val

                    ' Sums all 24 inflated per-year fields and rounds to a whole number with
                    ' midpoints away from zero, so 1234.5 becomes 1235.
                    upval_sum = Math.Round(all_val_up_table.Item(d2).kind1_upval + all_val_up_table.Item(d2).kind2_upval + all_val_up_table.Item(d2).kind3_upval + all_val_up_table.Item(d2).kind4_upval + all_val_up_table.Item(d2).kind5_upval + all_val_up_table.Item(d2).kind6_upval + all_val_up_table.Item(d2).ele1_upval + all_val_up_table.Item(d2).ele2_upval + all_val_up_table.Item(d2).ele3_upval + all_val_up_table.Item(d2).ele4_upval + all_val_up_table.Item(d2).ele5_upval + all_val_up_table.Item(d2).ele6_upval + all_val_up_table.Item(d2).mid1_upval + all_val_up_table.Item(d2).mid2_upval + all_val_up_table.Item(d2).mid3_upval + all_val_up_table.Item(d2).high1_upval + all_val_up_table.Item(d2).high2_upval + all_val_up_table.Item(d2).high3_upval + all_val_up_table.Item(d2).uni1_upval + all_val_up_table.Item(d2).uni2_upval + all_val_up_table.Item(d2).uni3_upval + all_val_up_table.Item(d2).uni4_upval + all_val_up_table.Item(d2).uni5_upval + all_val_up_table.Item(d2).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' The Double is converted implicitly to the label's text.
            Me.subeme_chi_edu_all_val_label3.Text = all_val_up
            Me.subeme_chi_edu_all_upval_label3.Text = upval_sum

            ' Both totals are stored on the row that was just edited, using the same four-part key
            ' as mid_val_up.
            Eme_chi_edu_tblTableAdapter.all_val_up(all_val_up, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl2_3DAt.Item(0).emergency_pat_no, eme_chi_edu_tbl2_3DAt.Item(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(upval_sum, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl2_3DAt.Item(0).emergency_pat_no, eme_chi_edu_tbl2_3DAt.Item(0).child_edu_no)
            ' cals receives this form's plan and pattern boxes before its own calculation is
            ' called with the form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subeme_chi_edu_all_cal(Me)
        End If
    End Sub


    ''' <summary>
    ''' Same steps as the val3 handler, but it uses the fourth sub-table, passes 4 and 2 to the
    ''' reload and fills the labels ending in 4.
    ''' </summary>
    Private Sub subeme_chi_edu_mid_school_val4_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_mid_school_val4.Validated
        Dim child_school_year As Double
        Dim d2 As Integer
        Dim child_age As Double
        Dim start_year As Integer
        ' The save must come before the GetData calls so that they see the edited amount.
        Eme_chi_edu_tbl2_4BindingSource.EndEdit()
        TableAdapterManager.UpdateAll(MoneyDataSet)

        Dim eme_chi_edu_tbl2_4DAt As moneyDataSet.eme_chi_edu_tbl2_4DataTable
        eme_chi_edu_tbl2_4DAt = eme_chi_edu_tbl2_4TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim fam_pat_tblDat As moneyDataSet.fam_pat_tblDataTable
        fam_pat_tblDat = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim datesplit() As String
        datesplit = Split(fam_pat_tblDat.Item(0).base_date, "/")
        Dim up_per2 As Decimal
        Dim increase_budget_pay_tblDAt As moneyDataSet.increase_budget_pay_tblDataTable
        increase_budget_pay_tblDAt = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        up_per2 = increase_budget_pay_tblDAt.Item(0).education_up_per

        Dim fam_stru_tblDat As moneyDataSet.fam_stru_tblDataTable
        fam_stru_tblDat = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl2_4DAt.Item(0).child_edu_fs_no)

        Dim edu_mstDat As moneyDataSet.edu_mstDataTable
        '別表の金額を参照する
        Dim moneyDAt, moneyDAt2, moneyDAt3 As Double
        Dim moneyDAt4, moneyDAt5, moneyDAt6, moneyDAt7, moneyDAt8 As Double
        Dim input_val As Double
        ' Text that does not parse becomes 0, which zeroes every slot.
        Double.TryParse(Me.subeme_chi_edu_mid_school_val4.Text, input_val)
        moneyDAt = 0
        moneyDAt2 = 0
        moneyDAt3 = 0
        Dim sch_name As String
        sch_name = "中学校"
        sch_name = sch_name + eme_chi_edu_tbl2_4DAt.Item(0).mid_school_mno
        ' With no matching rate row, only the save above takes effect.
        edu_mstDat = edu_mstTableAdapter.GetData(sch_name)

        If edu_mstDat.Rows.Count > 0 Then

            If eme_chi_edu_tbl2_4DAt.Item(0).sch_status_mno = "中学校" Then
                Dim school_pri_year1_money As Double
                ' Grade 1 uses the proportional split; a later grade divides the entry evenly,
                ' rounding up, over school_age minus grade plus one years.
                If eme_chi_edu_tbl2_4DAt.Item(0).sch_status_grade <> 1 Then
                    '入学でない場合
                    moneyDAt = Math.Ceiling(input_val / CDbl(Decimal.Subtract(edu_mstDat.Item(0).school_age, eme_chi_edu_tbl2_4DAt.Item(0).sch_status_grade) + 1))
                    moneyDAt2 = moneyDAt
                Else
                    school_pri_year1_money = edu_mstDat.Item(0).first_year_money + edu_mstDat.Item(0).next_year_money * (edu_mstDat.Item(0).school_age - 1)
                    moneyDAt = Math.Ceiling(input_val * edu_mstDat.Item(0).first_year_money / school_pri_year1_money)
                    moneyDAt2 = Math.Ceiling(input_val * edu_mstDat.Item(0).next_year_money / school_pri_year1_money)
                End If
            ElseIf eme_chi_edu_tbl2_4DAt.Item(0).sch_status_mno = "大学" Or eme_chi_edu_tbl2_4DAt.Item(0).sch_status_mno = "高校" Then
                moneyDAt = 0
                moneyDAt2 = moneyDAt
            Else
                Dim school_pri_year1_money As Double
                ' Proportional split by the rate row's first-year and later-year amounts. If both
                ' are zero, the divisor is zero, and the NaN or Infinity result fails in CDec at
                ' the update below.
                school_pri_year1_money = edu_mstDat.Item(0).first_year_money + edu_mstDat.Item(0).next_year_money * (edu_mstDat.Item(0).school_age - 1)
                moneyDAt = Math.Ceiling(input_val * edu_mstDat.Item(0).first_year_money / school_pri_year1_money)
                moneyDAt2 = Math.Ceiling(input_val * edu_mstDat.Item(0).next_year_money / school_pri_year1_money)
            End If

            Dim child_cars_up_per As Decimal
            child_cars_up_per = up_per2
            child_school_year = 0
            ' Exponent 0 for the only remaining year.
            If eme_chi_edu_tbl2_4DAt.Item(0).sch_status_grade = 3 Then
                moneyDAt4 = 0
                moneyDAt5 = 0
                moneyDAt6 = 0
                moneyDAt7 = 0

                child_school_year = child_school_year
                moneyDAt3 = moneyDAt2
                moneyDAt8 = Math.Pow(1 + child_cars_up_per / 100, child_school_year) * moneyDAt2
            End If

            ' Second year at exponent 0, third at exponent 1.
            If eme_chi_edu_tbl2_4DAt.Item(0).sch_status_grade = 2 Then
                moneyDAt4 = 0
                moneyDAt5 = 0


                child_school_year = child_school_year

                moneyDAt6 = moneyDAt2
                moneyDAt7 = Math.Pow(1 + child_cars_up_per / 100, child_school_year) * moneyDAt2
                child_school_year = child_school_year + 1
                moneyDAt3 = moneyDAt2
                moneyDAt8 = Math.Pow(1 + child_cars_up_per / 100, child_school_year) * moneyDAt2
            End If
            ' Full course from the current year: exponents 0, 1 and 2.
            If eme_chi_edu_tbl2_4DAt.Item(0).sch_status_grade = 1 Then

                child_school_year = child_school_year

                moneyDAt4 = moneyDAt
                moneyDAt5 = Math.Pow(1 + child_cars_up_per / 100, child_school_year) * moneyDAt

                child_school_year = child_school_year + 1

                moneyDAt6 = moneyDAt2

                moneyDAt7 = Math.Pow(1 + child_cars_up_per / 100, child_school_year) * moneyDAt2

                child_school_year = child_school_year + 1
                moneyDAt3 = moneyDAt2
                moneyDAt8 = Math.Pow(1 + child_cars_up_per / 100, child_school_year) * moneyDAt2
            End If

            ' This block runs after the grade checks and overwrites all six slots when the status
            ' is unset, kindergarten or elementary.
            If eme_chi_edu_tbl2_4DAt.Item(0).sch_status_mno = "" Or eme_chi_edu_tbl2_4DAt.Item(0).sch_status_mno = "幼稚園" Or eme_chi_edu_tbl2_4DAt.Item(0).sch_status_mno = "小学校" Then
                ' A null birthday leaves child_age at 0.
                If Not fam_stru_tblDat.Item(0).Isfam_birthdayNull() Then
                    Dim birthsplit() As String
                    Dim birthday_str As String = fam_stru_tblDat.Item(0).fam_birthday
                    birthsplit = Split(birthday_str, "/")
                    child_age = CDbl(datesplit(0)) - CDbl(birthsplit(0))
                    If CDbl(birthsplit(1)) = 4 And CDbl(birthsplit(2)) = 1 Or CDbl(birthsplit(1)) < 4 Then
                        child_age = child_age + 1
                    End If
                End If
                If CDbl(datesplit(1)) = 4 And CDbl(datesplit(2)) = 1 Or CDbl(datesplit(1)) < 4 Then
                    child_age = child_age - 1
                End If
                ' The exponent for the first year equals 13 minus the school-year age.
                start_year = CInt(13 - child_age)
                child_school_year = start_year

                moneyDAt4 = moneyDAt
                moneyDAt5 = Math.Pow(1 + child_cars_up_per / 100, child_school_year) * moneyDAt

                child_school_year = child_school_year + 1

                moneyDAt6 = moneyDAt2
                moneyDAt7 = Math.Pow(1 + child_cars_up_per / 100, child_school_year) * moneyDAt2

                child_school_year = child_school_year + 1
                moneyDAt3 = moneyDAt2
                moneyDAt8 = Math.Pow(1 + child_cars_up_per / 100, child_school_year) * moneyDAt2
            End If

            ' Plain amounts first, then inflated, in year order 1, 2, 3.
            Eme_chi_edu_tblTableAdapter.mid_val_up(CDec(moneyDAt4), CDec(moneyDAt6), CDec(moneyDAt3), CDec(moneyDAt5), CDec(moneyDAt7), CDec(moneyDAt8), plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl2_4DAt.Item(0).emergency_pat_no, eme_chi_edu_tbl2_4DAt.Item(0).child_edu_no)
            Dim all_val_up_table As moneyDataSet.eme_chi_edu_tblDataTable
            Dim all_val_up, upval_sum As Double
            all_val_up = 0
            upval_sum = 0
            ' Reloaded after the write; the 4 and 2 are what set this apart from the val3 handler.
            all_val_up_table = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 4, 2)
            If all_val_up_table.Rows.Count > 0 Then
                For d2 = 0 To all_val_up_table.Rows.Count - 1
                    all_val_up = all_val_up_table.Item(d2).kind_school_val + all_val_up_table.Item(d2).ele_school_val + all_val_up_table.Item(d2).mid_school_val + all_val_up_table.Item(d2).high_school_val + all_val_up_table.Item(d2).univ_school_val

                    ' The 24 inflated fields are summed and rounded half away from zero to a whole
                    ' number.
                    upval_sum = Math.Round(all_val_up_table.Item(d2).kind1_upval + all_val_up_table.Item(d2).kind2_upval + all_val_up_table.Item(d2).kind3_upval + all_val_up_table.Item(d2).kind4_upval + all_val_up_table.Item(d2).kind5_upval + all_val_up_table.Item(d2).kind6_upval + all_val_up_table.Item(d2).ele1_upval + all_val_up_table.Item(d2).ele2_upval + all_val_up_table.Item(d2).ele3_upval + all_val_up_table.Item(d2).ele4_upval + all_val_up_table.Item(d2).ele5_upval + all_val_up_table.Item(d2).ele6_upval + all_val_up_table.Item(d2).mid1_upval + all_val_up_table.Item(d2).mid2_upval + all_val_up_table.Item(d2).mid3_upval + all_val_up_table.Item(d2).high1_upval + all_val_up_table.Item(d2).high2_upval + all_val_up_table.Item(d2).high3_upval + all_val_up_table.Item(d2).uni1_upval + all_val_up_table.Item(d2).uni2_upval + all_val_up_table.Item(d2).uni3_upval + all_val_up_table.Item(d2).uni4_upval + all_val_up_table.Item(d2).uni5_upval + all_val_up_table.Item(d2).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' Shows the last loaded row's totals, or 0 when no rows were returned.
            Me.subeme_chi_edu_all_val_label4.Text = all_val_up
            Me.subeme_chi_edu_all_upval_label4.Text = upval_sum

            ' Stores both totals against the edited row's key.
            Eme_chi_edu_tblTableAdapter.all_val_up(all_val_up, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl2_4DAt.Item(0).emergency_pat_no, eme_chi_edu_tbl2_4DAt.Item(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(upval_sum, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl2_4DAt.Item(0).emergency_pat_no, eme_chi_edu_tbl2_4DAt.Item(0).child_edu_no)
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            ' Called last, once the amounts and totals above have been written.
            cals.subeme_chi_edu_all_cal(Me)
        End If
    End Sub

End Class
