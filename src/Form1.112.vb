' When either of two middle-school cost boxes passes validation, the entered total is saved, split
' into three yearly amounts, grown by an education increase rate, and written back through table
' adapters. Both handlers take the same path. They commit the bound edit, then load the child's
' row, the pattern's base date, the rate and the master row for that school. Next they pick yearly
' amounts from the current school status and grade, store them with mid_val_up, and re-sum every
' stage into totals shown in labels and saved. They differ only in binding source, adapter, label
' and the 7 or 8 passed to GetData. Every query is keyed on the text of plan_sel_family_no and
' sel_fami_pat_no, and cals recalculates last.
Imports Microsoft.VisualBasic
Imports Microsoft.Office
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Data
Imports System.Data.SqlServerCe

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below can attach their Validated handlers.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_mid_school_val8 As System.Windows.Forms.TextBox
    Friend WithEvents subinc_chi_edu_mid_school_val7 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Validated fires only after focus leaves the box and validation succeeded, so this runs once
    ''' per finished edit.
    ''' </summary>
    Private Sub subinc_chi_edu_mid_school_val7_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_mid_school_val7.Validated

        ' EndEdit pushes the typed value into MoneyDataSet and UpdateAll writes it to the
        ' database, so the GetData reloads below see it.
        Me.Eme_chi_edu_tbl4_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim mid_total As Double
        ' TryParse leaves mid_total at 0 for empty or non-numeric text, so clearing the box yields
        ' zero yearly amounts rather than an error.
        Double.TryParse(subinc_chi_edu_mid_school_val7.Text, mid_total)
        ' Only row 0 of each lookup is used, so an empty result for this plan and pattern throws
        ' when indexed.
        Dim sub_eme_chi_edu As moneyDataSet.eme_chi_edu_tbl4_7DataTable = Eme_chi_edu_tbl4_7TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim sub_fam_pat As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' The base date is split on "/"; index 0 is treated as the year and indexes 1 and 2 as
        ' month and day in the age step below.
        Dim base_dates() As String = Split(sub_fam_pat(0).base_date, "/")

        Dim sub_increase_budget As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' The rate is a percent per year: a value of 2 gives a yearly factor of 1.02.
        Dim education_up_per As Decimal = sub_increase_budget(0).education_up_per

        Dim sub_fami_stru As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, sub_eme_chi_edu(0).child_edu_fs_no)

        Dim edu_first_val As Double
        Dim edu_next_val As Double
        Dim hyou_all As Double
        ' The master key is "中学校" followed by mid_school_mno; when no master row matches, nothing
        ' is computed, saved or recalculated.
        Dim edu_val_one_year = "中学校" & sub_eme_chi_edu(0).mid_school_mno
        Dim sub_edu_mst As moneyDataSet.edu_mstDataTable = Edu_mstTableAdapter.GetData(edu_val_one_year)
        If sub_edu_mst.Rows.Count > 0 Then
            If sub_eme_chi_edu(0).sch_status_mno = "中学校" Then
                If sub_eme_chi_edu(0).sch_status_grade <> 1 Then
                    ' The child is already in middle school past the first grade, so the total is
                    ' spread evenly over the remaining years, the current one included. Example:
                    ' school_age 3, grade 2 and total 100001 give two years of 50001, so Ceiling
                    ' can make the parts add up to more than the total.
                    edu_first_val = Math.Ceiling(mid_total / (sub_edu_mst(0).school_age - sub_eme_chi_edu(0).sch_status_grade + 1))
                    edu_next_val = edu_first_val
                Else
                    ' hyou_all is the master's cost over all school_age years: first_year_money
                    ' plus next_year_money for each later year. Example: 400, 300 and age 3 give
                    ' 1000.
                    hyou_all = sub_edu_mst(0).first_year_money + sub_edu_mst(0).next_year_money * (sub_edu_mst(0).school_age - 1)
                    ' The entered total is shared in proportion to the master's yearly costs.
                    ' Continuing the example, a total of 5000 gives a first year of 2000 and later
                    ' years of 1500 each.
                    edu_first_val = Math.Ceiling(mid_total * sub_edu_mst(0).first_year_money / hyou_all)
                    edu_next_val = Math.Ceiling(mid_total * sub_edu_mst(0).next_year_money / hyou_all)
                End If
            ElseIf sub_eme_chi_edu(0).sch_status_mno = "大学" Or sub_eme_chi_edu(0).sch_status_mno = "高校" Then
                ' A child already in high school or university has no middle-school cost left, so
                ' every year gets zero.
                edu_first_val = 0
                edu_next_val = edu_first_val
            Else
                ' Any other status (blank, kindergarten, elementary) uses the same proportional
                ' split as a first-year middle-school child.
                hyou_all = sub_edu_mst(0).first_year_money + sub_edu_mst(0).next_year_money * (sub_edu_mst(0).school_age - 1)
                edu_first_val = Math.Ceiling(mid_total * sub_edu_mst(0).first_year_money / hyou_all)
                edu_next_val = Math.Ceiling(mid_total * sub_edu_mst(0).next_year_money / hyou_all)
            End If
            ' val_point is the exponent, the number of years from now. val1 to val3 hold the
            ' nominal amounts for grades 1 to 3, and uval1 to uval3 hold the same amounts grown by
            ' the rate.
            Dim val_point As Double = 0
            Dim val1 As Double = 0
            Dim val2 As Double = 0
            Dim val3 As Double = 0
            Dim uval1 As Double = 0
            Dim uval2 As Double = 0
            Dim uval3 As Double = 0
            ' In grade 3 only the third year remains. It falls in the current year, so its
            ' exponent is 0 and uval3 equals edu_next_val.
            If sub_eme_chi_edu(0).sch_status_grade = 3 Then
                val1 = 0
                uval1 = 0
                val2 = 0
                uval2 = 0
                val_point = val_point
                val3 = edu_next_val
                uval3 = (1 + (education_up_per / 100)) ^ val_point * edu_next_val
            End If
            ' In grade 2 the second year is now and the third is one year out. Example: 1000 at 2%
            ' gives uval2 1000 and uval3 1020.
            If sub_eme_chi_edu(0).sch_status_grade = 2 Then
                val1 = 0
                uval1 = 0
                val_point = val_point
                val2 = edu_next_val
                uval2 = (1 + (education_up_per / 100)) ^ val_point * edu_next_val
                val_point += 1
                val3 = edu_next_val
                uval3 = (1 + (education_up_per / 100)) ^ val_point * edu_next_val
            End If
            ' In grade 1 all three years are charged, with exponents 0, 1 and 2. These grade
            ' checks ignore the status; for pre-middle-school statuses the block below overwrites
            ' their results, and for high school or university the amounts are already zero.
            If sub_eme_chi_edu(0).sch_status_grade = 1 Then
                val_point = val_point
                val1 = edu_first_val
                uval1 = (1 + (education_up_per / 100)) ^ val_point * edu_first_val
                val_point += 1
                val2 = edu_next_val
                uval2 = (1 + (education_up_per / 100)) ^ val_point * edu_next_val
                val_point += 1
                val3 = edu_next_val
                uval3 = (1 + (education_up_per / 100)) ^ val_point * edu_next_val
            End If

            Dim all_ch_mae_age As Double
            ' For a child not yet in middle school, the exponent is taken from how many years
            ' remain until middle school starts, not from the grade.
            If sub_eme_chi_edu(0).sch_status_mno = "" Or sub_eme_chi_edu(0).sch_status_mno = "幼稚園" Or sub_eme_chi_edu(0).sch_status_mno = "小学校" Then

                ' With no birthday recorded, all_ch_mae_age stays at its default of 0, so only the
                ' base-date adjustment below applies and the first exponent becomes 13 or 14.
                If Not sub_fami_stru(0).Isfam_birthdayNull = True Then
                    Dim fam_birthday_date As String = sub_fami_stru(0).fam_birthday
                    Dim fam_birthday_dates() As String = Split(fam_birthday_date, "/")
                    ' The age starts as the difference between the base-date year and the birth
                    ' year.
                    all_ch_mae_age = CDbl(base_dates(0)) - CDbl(fam_birthday_dates(0))


                    ' And binds tighter than Or, so the test reads as April 1 or any month before
                    ' April. Birthdays from January 1 to April 1 add one year.
                    If CDbl(fam_birthday_dates(1)) = 4 And CDbl(fam_birthday_dates(2)) = 1 Or CDbl(fam_birthday_dates(1)) < 4 Then
                        all_ch_mae_age = all_ch_mae_age + 1
                    End If

                End If
                ' A base date from January 1 to April 1 takes one year off. Example: birth month
                ' 5, base month 3, year difference 10 gives an age of 9 and a first exponent of 4.
                If CDbl(base_dates(1)) = 4 And CDbl(base_dates(2)) = 1 Or CDbl(base_dates(1)) < 4 Then
                    all_ch_mae_age = all_ch_mae_age - 1
                End If
                ' Thirteen minus that age is the number of years until the first middle-school
                ' year, and each later year adds one.
                Dim four_mued_dash As Integer = 13 - all_ch_mae_age
                val_point = four_mued_dash
                val1 = edu_first_val
                uval1 = (1 + (education_up_per / 100)) ^ val_point * edu_first_val

                val_point += 1
                val2 = edu_next_val
                uval2 = (1 + (education_up_per / 100)) ^ val_point * edu_next_val

                val_point += 1
                val3 = edu_next_val
                uval3 = (1 + (education_up_per / 100)) ^ val_point * edu_next_val
            End If
            ' mid_val_up stores the three nominal and three grown amounts on the row picked by
            ' plan, pattern, emergency_pat_no and child_edu_no.
            Eme_chi_edu_tblTableAdapter.mid_val_up(val1, val2, val3, uval1, uval2, uval3, plan_sel_family_no.Text, sel_fami_pat_no.Text, sub_eme_chi_edu(0).emergency_pat_no, sub_eme_chi_edu(0).child_edu_no)

            ' The stage rows are reloaded after the update so the sums include the values just
            ' written; 7 and 4 are passed as fixed arguments.
            Dim sub_eme_fami_stru As moneyDataSet.eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 7, 4)
            Dim hyou_val As Double
            Dim hyou_upval As Double
            If sub_eme_fami_stru.Rows.Count > 0 Then
                Dim fam_n As Integer
                ' Each pass overwrites hyou_val and hyou_upval, so the values left after the loop
                ' are those of the final row.
                For fam_n = 0 To sub_eme_fami_stru.Rows.Count - 1
                    ' The nominal total is the sum of the five stage totals.
                    hyou_val = sub_eme_fami_stru(fam_n).kind_school_val + sub_eme_fami_stru(fam_n).ele_school_val + sub_eme_fami_stru(fam_n).mid_school_val + sub_eme_fami_stru(fam_n).high_school_val + sub_eme_fami_stru(fam_n).univ_school_val
                    ' The grown total adds every per-year grown column across all stages and
                    ' rounds to a whole number with halves going up, so 1234.5 becomes 1235.
                    hyou_upval = Math.Round(sub_eme_fami_stru(fam_n).kind1_upval + sub_eme_fami_stru(fam_n).kind2_upval + sub_eme_fami_stru(fam_n).kind3_upval + sub_eme_fami_stru(fam_n).kind4_upval + sub_eme_fami_stru(fam_n).kind5_upval + sub_eme_fami_stru(fam_n).kind6_upval + sub_eme_fami_stru(fam_n).ele1_upval + sub_eme_fami_stru(fam_n).ele2_upval + sub_eme_fami_stru(fam_n).ele3_upval + sub_eme_fami_stru(fam_n).ele4_upval + sub_eme_fami_stru(fam_n).ele5_upval + sub_eme_fami_stru(fam_n).ele6_upval + sub_eme_fami_stru(fam_n).mid1_upval + sub_eme_fami_stru(fam_n).mid2_upval + sub_eme_fami_stru(fam_n).mid3_upval + sub_eme_fami_stru(fam_n).high1_upval + sub_eme_fami_stru(fam_n).high2_upval + sub_eme_fami_stru(fam_n).high3_upval + sub_eme_fami_stru(fam_n).uni1_upval + sub_eme_fami_stru(fam_n).uni2_upval + sub_eme_fami_stru(fam_n).uni3_upval + sub_eme_fami_stru(fam_n).uni4_upval + sub_eme_fami_stru(fam_n).uni5_upval + sub_eme_fami_stru(fam_n).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next

            End If
            ' When no rows came back, both totals keep their default of 0 and the labels show 0.
            subinc_chi_edu_all_val_label7.Text = hyou_val
            subinc_chi_edu_all_upval_label7.Text = hyou_upval
            ' The rounded totals are saved to the same row that mid_val_up updated.
            Eme_chi_edu_tblTableAdapter.all_val_up(hyou_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, sub_eme_chi_edu(0).emergency_pat_no, sub_eme_chi_edu(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(hyou_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, sub_eme_chi_edu(0).emergency_pat_no, sub_eme_chi_edu(0).child_edu_no)
            ' cals is handed the selection controls themselves before subinc_chi_edu_all_cal(Me)
            ' runs, so it reads the current plan and pattern.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subinc_chi_edu_all_cal(Me)
        End If
    End Sub

    ''' <summary>
    ''' This handler repeats the one above, using the tbl4_8 binding source and adapter, passing 8
    ''' to GetData and writing label8.
    ''' </summary>
    Private Sub subinc_chi_edu_mid_school_val8_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_mid_school_val8.Validated
        ' The pending edit is committed first so the reloads below return the updated row.
        Me.Eme_chi_edu_tbl4_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim mid_total As Double
        ' Non-numeric or empty text leaves mid_total at 0.
        Double.TryParse(subinc_chi_edu_mid_school_val8.Text, mid_total)
        Dim sub_eme_chi_edu As moneyDataSet.eme_chi_edu_tbl4_8DataTable = Eme_chi_edu_tbl4_8TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim sub_fam_pat As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' Year, month and day parts are used only for the pre-middle-school age.
        Dim base_dates() As String = Split(sub_fam_pat(0).base_date, "/")

        Dim sub_increase_budget As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim education_up_per As Decimal = sub_increase_budget(0).education_up_per

        Dim sub_fami_stru As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, sub_eme_chi_edu(0).child_edu_fs_no)

        Dim edu_first_val As Double
        Dim edu_next_val As Double
        Dim hyou_all As Double
        ' If no master row matches this key, the whole calculation is skipped.
        Dim edu_val_one_year = "中学校" & sub_eme_chi_edu(0).mid_school_mno
        Dim sub_edu_mst As moneyDataSet.edu_mstDataTable = Edu_mstTableAdapter.GetData(edu_val_one_year)
        If sub_edu_mst.Rows.Count > 0 Then
            If sub_eme_chi_edu(0).sch_status_mno = "中学校" Then
                If sub_eme_chi_edu(0).sch_status_grade <> 1 Then
                    ' The total is spread evenly over the remaining years, including the current
                    ' one.
                    edu_first_val = Math.Ceiling(mid_total / (sub_edu_mst(0).school_age - sub_eme_chi_edu(0).sch_status_grade + 1))
                    edu_next_val = edu_first_val
                Else
                    ' The master's full middle-school cost is the base for the proportional split.
                    hyou_all = sub_edu_mst(0).first_year_money + sub_edu_mst(0).next_year_money * (sub_edu_mst(0).school_age - 1)
                    edu_first_val = Math.Ceiling(mid_total * sub_edu_mst(0).first_year_money / hyou_all)
                    edu_next_val = Math.Ceiling(mid_total * sub_edu_mst(0).next_year_money / hyou_all)
                End If
            ElseIf sub_eme_chi_edu(0).sch_status_mno = "大学" Or sub_eme_chi_edu(0).sch_status_mno = "高校" Then
                ' No middle-school cost remains once the child is in high school or university.
                edu_first_val = 0
                edu_next_val = edu_first_val
            Else
                hyou_all = sub_edu_mst(0).first_year_money + sub_edu_mst(0).next_year_money * (sub_edu_mst(0).school_age - 1)
                edu_first_val = Math.Ceiling(mid_total * sub_edu_mst(0).first_year_money / hyou_all)
                edu_next_val = Math.Ceiling(mid_total * sub_edu_mst(0).next_year_money / hyou_all)
            End If
            Dim val_point As Double = 0
            Dim val1 As Double = 0
            Dim val2 As Double = 0
            Dim val3 As Double = 0
            Dim uval1 As Double = 0
            Dim uval2 As Double = 0
            Dim uval3 As Double = 0
            ' Only year 3 remains, at exponent 0.
            If sub_eme_chi_edu(0).sch_status_grade = 3 Then
                val1 = 0
                uval1 = 0
                val2 = 0
                uval2 = 0
                val_point = val_point
                val3 = edu_next_val
                uval3 = (1 + (education_up_per / 100)) ^ val_point * edu_next_val
            End If
            ' Years 2 and 3 remain, at exponents 0 and 1.
            If sub_eme_chi_edu(0).sch_status_grade = 2 Then
                val1 = 0
                uval1 = 0
                val_point = val_point
                val2 = edu_next_val
                uval2 = (1 + (education_up_per / 100)) ^ val_point * edu_next_val
                val_point += 1
                val3 = edu_next_val
                uval3 = (1 + (education_up_per / 100)) ^ val_point * edu_next_val
            End If
            ' All three years remain, at exponents 0, 1 and 2.
            If sub_eme_chi_edu(0).sch_status_grade = 1 Then
                val_point = val_point
                val1 = edu_first_val
                uval1 = (1 + (education_up_per / 100)) ^ val_point * edu_first_val
                val_point += 1
                val2 = edu_next_val
                uval2 = (1 + (education_up_per / 100)) ^ val_point * edu_next_val
                val_point += 1
                val3 = edu_next_val
                uval3 = (1 + (education_up_per / 100)) ^ val_point * edu_next_val
            End If

            Dim all_ch_mae_age As Double
            ' Before middle school, the yearly amounts are recomputed with exponents that start at
            ' 13 minus the adjusted age.
            If sub_eme_chi_edu(0).sch_status_mno = "" Or sub_eme_chi_edu(0).sch_status_mno = "幼稚園" Or sub_eme_chi_edu(0).sch_status_mno = "小学校" Then

                If Not sub_fami_stru(0).Isfam_birthdayNull = True Then
                    Dim fam_birthday_date As String = sub_fami_stru(0).fam_birthday
                    Dim fam_birthday_dates() As String = Split(fam_birthday_date, "/")
                    all_ch_mae_age = CDbl(base_dates(0)) - CDbl(fam_birthday_dates(0))


                    ' A birthday from January 1 through April 1 raises the age by one.
                    If CDbl(fam_birthday_dates(1)) = 4 And CDbl(fam_birthday_dates(2)) = 1 Or CDbl(fam_birthday_dates(1)) < 4 Then
                        all_ch_mae_age = all_ch_mae_age + 1
                    End If

                End If
                ' A base date from January 1 through April 1 lowers the age by one.
                If CDbl(base_dates(1)) = 4 And CDbl(base_dates(2)) = 1 Or CDbl(base_dates(1)) < 4 Then
                    all_ch_mae_age = all_ch_mae_age - 1
                End If
                Dim four_mued_dash As Integer = 13 - all_ch_mae_age
                val_point = four_mued_dash
                val1 = edu_first_val
                uval1 = (1 + (education_up_per / 100)) ^ val_point * edu_first_val

                val_point += 1
                val2 = edu_next_val
                uval2 = (1 + (education_up_per / 100)) ^ val_point * edu_next_val

                val_point += 1
                val3 = edu_next_val
                uval3 = (1 + (education_up_per / 100)) ^ val_point * edu_next_val
            End If
            ' The nominal and grown yearly amounts are written to the child's row.
            Eme_chi_edu_tblTableAdapter.mid_val_up(val1, val2, val3, uval1, uval2, uval3, plan_sel_family_no.Text, sel_fami_pat_no.Text, sub_eme_chi_edu(0).emergency_pat_no, sub_eme_chi_edu(0).child_edu_no)

            ' The stage rows are reloaded with fixed arguments 8 and 4 so the totals reflect the
            ' update.
            Dim sub_eme_fami_stru As moneyDataSet.eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 8, 4)
            Dim hyou_val As Double
            Dim hyou_upval As Double
            If sub_eme_fami_stru.Rows.Count > 0 Then
                Dim fam_n As Integer
                For fam_n = 0 To sub_eme_fami_stru.Rows.Count - 1
                    hyou_val = sub_eme_fami_stru(fam_n).kind_school_val + sub_eme_fami_stru(fam_n).ele_school_val + sub_eme_fami_stru(fam_n).mid_school_val + sub_eme_fami_stru(fam_n).high_school_val + sub_eme_fami_stru(fam_n).univ_school_val
                    ' Only the final row's rounded grown total survives the loop.
                    hyou_upval = Math.Round(sub_eme_fami_stru(fam_n).kind1_upval + sub_eme_fami_stru(fam_n).kind2_upval + sub_eme_fami_stru(fam_n).kind3_upval + sub_eme_fami_stru(fam_n).kind4_upval + sub_eme_fami_stru(fam_n).kind5_upval + sub_eme_fami_stru(fam_n).kind6_upval + sub_eme_fami_stru(fam_n).ele1_upval + sub_eme_fami_stru(fam_n).ele2_upval + sub_eme_fami_stru(fam_n).ele3_upval + sub_eme_fami_stru(fam_n).ele4_upval + sub_eme_fami_stru(fam_n).ele5_upval + sub_eme_fami_stru(fam_n).ele6_upval + sub_eme_fami_stru(fam_n).mid1_upval + sub_eme_fami_stru(fam_n).mid2_upval + sub_eme_fami_stru(fam_n).mid3_upval + sub_eme_fami_stru(fam_n).high1_upval + sub_eme_fami_stru(fam_n).high2_upval + sub_eme_fami_stru(fam_n).high3_upval + sub_eme_fami_stru(fam_n).uni1_upval + sub_eme_fami_stru(fam_n).uni2_upval + sub_eme_fami_stru(fam_n).uni3_upval + sub_eme_fami_stru(fam_n).uni4_upval + sub_eme_fami_stru(fam_n).uni5_upval + sub_eme_fami_stru(fam_n).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next

            End If
            ' Both labels show 0 when the reload returned no rows.
            subinc_chi_edu_all_val_label8.Text = hyou_val
            subinc_chi_edu_all_upval_label8.Text = hyou_upval

            ' Both totals are persisted before cals recalculates.
            Eme_chi_edu_tblTableAdapter.all_val_up(hyou_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, sub_eme_chi_edu(0).emergency_pat_no, sub_eme_chi_edu(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(hyou_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, sub_eme_chi_edu(0).emergency_pat_no, sub_eme_chi_edu(0).child_edu_no)

            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no

            ' Recalculation runs only after the selection controls have been assigned to cals.
            cals.subinc_chi_edu_all_cal(Me)
        End If
    End Sub


End Class
