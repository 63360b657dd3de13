' Recomputes a child's planned education cost when the user leaves one of two amount boxes: one
' tied to eme_chi_edu_tbl3_8 for elementary school and one tied to eme_chi_edu_tbl3_2 for middle
' school. Each handler first commits the pending edit to the database, then rereads the child row,
' the plan's base date, the education increase rate and the child's birthday, and looks up the
' school's standard costs in edu_mst. It splits the typed total into per-year amounts, grows each
' year by a compound increase rate, and writes both sets back through table adapter queries. It
' then reloads the child rows, puts the summed totals into two labels and stored columns, and
' finally passes the form to cals.maininc_chi_edu_all_cal.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports System.Data
Imports System.Data.SqlServerCe
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Core
Imports System.Math
Imports System.Convert

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the plain total of the elementary handler, the sum of the stage *_school_val columns,
    ''' without the yearly increase.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_all_val_label8 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_ele_school_val8 As System.Windows.Forms.TextBox
    Friend WithEvents maininc_chi_edu_mid_school_val2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Reads the child row that the elementary handler works on; only its first row is ever used.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl3_8TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tbl3_8TableAdapter
    ''' <summary>
    ''' Shows the increase-adjusted total of the elementary handler, rounded to a whole number.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_all_upval_label8 As System.Windows.Forms.Label

    ''' <summary>
    ''' Turns the elementary-school total typed by the user into six yearly amounts, both plain and
    ''' increase-adjusted, stores them, and refreshes the totals; nothing beyond the save happens
    ''' when edu_mst has no matching row.
    ''' </summary>
    Private Sub maininc_chi_edu_ele_school_val8_Validated(sender As Object, e As System.EventArgs) Handles maininc_chi_edu_ele_school_val8.Validated
        ' EndEdit pushes the pending edit into the data set and UpdateAll saves it, so the GetData
        ' calls below read the value the user just typed.
        Eme_chi_edu_tbl3_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(MoneyDataSet)

        ' Row 0 of this and the next lookups is read with no row check, so each query must return
        ' at least one row or the indexer throws.
        Dim eme_chi_edu_tbl3_8_Table As moneyDataSet.eme_chi_edu_tbl3_8DataTable = Eme_chi_edu_tbl3_8TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim fam_pat_tbl_Table As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' The parts are used below as year, month and day, in that order, so base_date must be
        ' stored as year/month/day.
        Dim cal_b_date() As String = Split(fam_pat_tbl_Table(0).base_date, "/")
        Dim Increase_budget_pay_tbl_table As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' education_up_per is a percentage: 2 gives a yearly factor of 1.02 in the Pow calls
        ' below.
        Dim edui_up_per As Decimal = Increase_budget_pay_tbl_table(0).education_up_per
        Dim fam_fs_bd_Table As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl3_8_Table(0).child_edu_fs_no)

        Dim first_val As Double
        Dim next_val As Double
        Dim deno As Double
        Dim input_val As Double
        ' A blank or non-numeric entry leaves input_val at 0, so every yearly amount becomes 0
        ' instead of raising an error.
        Double.TryParse(maininc_chi_edu_ele_school_val8.Text, input_val)

        ' The edu_mst key is the school-kind text joined with the child's ele_school_mno.
        Dim edu_in_elemental_tbl As moneyDataSet.edu_mstDataTable = Edu_mstTableAdapter.GetData("小学校" & eme_chi_edu_tbl3_8_Table(0).ele_school_mno)
        If edu_in_elemental_tbl.Rows.Count > 0 Then

            If eme_chi_edu_tbl3_8_Table(0).sch_status_mno = "小学校" Then
                If (eme_chi_edu_tbl3_8_Table(0).sch_status_grade <> 1) Then
                    ' The child is already past grade 1, so the entered amount is split evenly
                    ' over the remaining years, including the current one. Example: school_age 6,
                    ' grade 4 gives 3 years. Ceiling rounds each year up, so 100,000 gives 33,334
                    ' a year and 100,002 in total.
                    first_val = Ceiling(input_val / ToDouble(edu_in_elemental_tbl(0).school_age - eme_chi_edu_tbl3_8_Table(0).sch_status_grade + 1))
                    next_val = first_val
                Else
                    ' deno is the standard cost of the whole course: first-year money plus
                    ' next-year money for every later year. Example: first_year_money 120,
                    ' next_year_money 100, school_age 6 gives 620; an input of 620,000 then gives
                    ' first_val 120,000 and next_val 100,000.
                    deno = ToDouble(edu_in_elemental_tbl(0).first_year_money + edu_in_elemental_tbl(0).next_year_money * (edu_in_elemental_tbl(0).school_age - 1))
                    first_val = Ceiling(input_val * ToDouble(edu_in_elemental_tbl(0).first_year_money) / deno)
                    next_val = Ceiling(input_val * ToDouble(edu_in_elemental_tbl(0).next_year_money) / deno)
                End If
            ElseIf eme_chi_edu_tbl3_8_Table(0).sch_status_mno = "大学" Or eme_chi_edu_tbl3_8_Table(0).sch_status_mno = "高校" Or eme_chi_edu_tbl3_8_Table(0).sch_status_mno = "中学校" Then
                first_val = 0
                next_val = first_val
            Else
                ' A child who has not started yet gets the same weighted split as a first-grader;
                ' the block at the end of the method then sets the exponents.
                deno = ToDouble(edu_in_elemental_tbl(0).first_year_money + edu_in_elemental_tbl(0).next_year_money * (edu_in_elemental_tbl(0).school_age - 1))
                first_val = Ceiling(input_val * ToDouble(edu_in_elemental_tbl(0).first_year_money) / deno)
                next_val = Ceiling(input_val * ToDouble(edu_in_elemental_tbl(0).next_year_money) / deno)
            End If
            ' exp is the number of years after the base date; each later year adds 1, and the
            ' upval is the amount times (1 + rate/100)^exp. Example: rate 2, grade 4 with next_val
            ' 100,000 gives 100,000, 102,000 and 104,040.
            Dim exp As Double = 0
            Dim ele6_upval As Double
            Dim ele6_val As Double
            Dim ele5_upval As Double
            Dim ele5_val As Double
            Dim ele4_upval As Double
            Dim ele4_val As Double
            Dim ele3_upval As Double
            Dim ele3_val As Double
            Dim ele2_upval As Double
            Dim ele2_val As Double
            Dim ele1_upval As Double
            Dim ele1_val As Double
            ' Grades before the current one are zeroed and the current grade gets exponent 0.
            ' These branches test only the grade number, so for middle, high or university
            ' statuses they still run but yield zeros because next_val is 0; a grade outside 1 to
            ' 6 leaves all twelve values at their default 0.
            If eme_chi_edu_tbl3_8_Table(0).sch_status_grade = 6 Then
                ele1_val = 0
                ele1_upval = 0
                ele2_val = 0
                ele2_upval = 0
                ele3_val = 0
                ele3_upval = 0
                ele4_val = 0
                ele4_upval = 0
                ele5_val = 0
                ele5_upval = 0
                exp = exp
                ele6_val = next_val
                ' The current year in grades 2 to 6 uses next_val, which in this status equals
                ' first_val by the split above.
                ele6_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * next_val
            End If
            If eme_chi_edu_tbl3_8_Table(0).sch_status_grade = 5 Then
                ele1_val = 0
                ele1_upval = 0
                ele2_val = 0
                ele2_upval = 0
                ele3_val = 0
                ele3_upval = 0
                ele4_val = 0
                ele4_upval = 0
                exp = exp
                ele5_val = next_val
                ele5_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * next_val
                exp = exp + 1
                ele6_val = next_val
                ele6_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * next_val
            End If
            If eme_chi_edu_tbl3_8_Table(0).sch_status_grade = 4 Then
                ele1_val = 0
                ele1_upval = 0
                ele2_val = 0
                ele2_upval = 0
                ele3_val = 0
                ele3_upval = 0
                exp = exp
                ele4_val = next_val
                ele4_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * next_val
                exp = exp + 1
                ele5_val = next_val
                ele5_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * next_val
                exp = exp + 1
                ele6_val = next_val
                ele6_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * next_val
            End If
            If eme_chi_edu_tbl3_8_Table(0).sch_status_grade = 3 Then
                ele1_val = 0
                ele1_upval = 0
                ele2_val = 0
                ele2_upval = 0
                exp = exp
                ele3_val = next_val
                ele3_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * next_val
                exp = exp + 1
                ele4_val = next_val
                ele4_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * next_val
                exp = exp + 1
                ele5_val = next_val
                ele5_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * next_val
                exp = exp + 1
                ele6_val = next_val
                ele6_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * next_val
            End If
            If eme_chi_edu_tbl3_8_Table(0).sch_status_grade = 2 Then
                ele1_val = 0
                ele1_upval = 0
                exp = exp
                ele2_val = next_val
                ele2_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * next_val
                exp = exp + 1
                ele3_val = next_val
                ele3_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * next_val
                exp = exp + 1
                ele4_val = next_val
                ele4_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * next_val
                exp = exp + 1
                ele5_val = next_val
                ele5_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * next_val
                exp = exp + 1
                ele6_val = next_val
                ele6_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * next_val
            End If
            ' Only a first-grader uses first_val, for year 1; the later years use next_val.
            If eme_chi_edu_tbl3_8_Table(0).sch_status_grade = 1 Then
                exp = exp
                ele1_val = first_val
                ele1_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * first_val
                exp = exp + 1
                ele2_val = next_val
                ele2_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * next_val
                exp = exp + 1
                ele3_val = next_val
                ele3_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * next_val
                exp = exp + 1
                ele4_val = next_val
                ele4_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * next_val
                exp = exp + 1
                ele5_val = next_val
                ele5_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * next_val
                exp = exp + 1
                ele6_val = next_val
                ele6_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * next_val
            End If
            ' Any status other than elementary, middle, high school or university, including
            ' empty, means the child has not started elementary school. This block runs
            ' after the grade branches and replaces all six values, counting the exponent from the
            ' base date to the first elementary year.
            If eme_chi_edu_tbl3_8_Table(0).sch_status_mno <> "小学校" And eme_chi_edu_tbl3_8_Table(0).sch_status_mno <> "中学校" And eme_chi_edu_tbl3_8_Table(0).sch_status_mno <> "高校" And eme_chi_edu_tbl3_8_Table(0).sch_status_mno <> "大学" Then
                ' nen_sa becomes the child's age in school years at the base date. A birthday on
                ' or before April 1 puts the child one school year ahead, and a base date on or
                ' before April 1 is still in the previous school year. Example: a child born after
                ' April 1, with the base year five years after the birth year and a base date
                ' after April 1, gives nen_sa 5.
                Dim nen_sa As Double
                ' With no birthday, nen_sa stays 0 apart from the base-date adjustment, so the
                ' first year lands 7 or 8 years after the base date.
                If (fam_fs_bd_Table(0).Isfam_birthdayNull() = False) Then
                    Dim birth_day_Str As String = fam_fs_bd_Table(0).fam_birthday
                    Dim cal_birth_day() As String = Split(birth_day_Str, "/")
                    nen_sa = CDbl(cal_b_date(0)) - CDbl(cal_birth_day(0))
                    If (CDbl(cal_birth_day(1)) = 4 And CDbl(cal_birth_day(2)) = 1) Or CDbl(cal_birth_day(1)) < 4 Then
                        nen_sa = nen_sa + 1
                    End If
                End If
                If ((CDbl(cal_b_date(1)) = 4 And CDbl(cal_b_date(2)) = 1) Or CDbl(cal_b_date(1)) < 4) Then
                    nen_sa = nen_sa - 1
                End If
                ' First elementary year is 7 - nen_sa years after the base date: nen_sa 5 gives
                ' exponent 2, so year 1 grows by 1.02^2 at a 2 percent rate.
                Dim num_chk As Integer = 7 - nen_sa
                exp = num_chk
                ele1_val = first_val
                ele1_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * first_val
                exp = exp + 1
                ele2_val = next_val
                ele2_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * next_val
                exp = exp + 1
                ele3_val = next_val
                ele3_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * next_val
                exp = exp + 1
                ele4_val = next_val
                ele4_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * next_val
                exp = exp + 1
                ele5_val = next_val
                ele5_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * next_val
                exp = exp + 1
                ele6_val = next_val
                ele6_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * next_val
            End If
            ' Writes all twelve yearly values to the row keyed by family number, pattern number,
            ' emergency_pat_no and child_edu_no.
            Eme_chi_edu_tblTableAdapter.ele_val_up(ele1_val, ele2_val, ele3_val, ele4_val, ele5_val, ele6_val, ele1_upval, ele2_upval, ele3_upval, ele4_upval, ele5_upval, ele6_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl3_8_Table(0).emergency_pat_no, eme_chi_edu_tbl3_8_Table(0).child_edu_no)
            ' Rereads the child rows with the literal arguments 8 and 3; the middle-school handler
            ' passes 2 and 3.
            Dim eme_chi_basic_cal_8_Table As moneyDataSet.eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 8, 3)
            Dim all_amount_val As Double
            Dim all_amount_upval As Double
            ' Each loop pass overwrites both totals, so they hold the sums of the last row; with
            ' no rows both stay 0 and 0 is stored.
            If (eme_chi_basic_cal_8_Table.Rows.Count > 0) Then
                For i As Integer = 0 To eme_chi_basic_cal_8_Table.Rows.Count - 1
                    ' The plain total adds the five stage *_school_val columns, not the yearly
                    ' values written above.
                    all_amount_val = eme_chi_basic_cal_8_Table(i).kind_school_val + eme_chi_basic_cal_8_Table(i).ele_school_val + eme_chi_basic_cal_8_Table(i).mid_school_val + eme_chi_basic_cal_8_Table(i).high_school_val + eme_chi_basic_cal_8_Table(i).univ_school_val
                    ' The adjusted total adds all 24 yearly upval columns and rounds to a whole
                    ' number with halves away from zero, so 104,040.5 becomes 104,041.
                    all_amount_upval = ToDouble(Math.Round(eme_chi_basic_cal_8_Table(i).kind1_upval + eme_chi_basic_cal_8_Table(i).kind2_upval + eme_chi_basic_cal_8_Table(i).kind3_upval + eme_chi_basic_cal_8_Table(i).kind4_upval + eme_chi_basic_cal_8_Table(i).kind5_upval + eme_chi_basic_cal_8_Table(i).kind6_upval + eme_chi_basic_cal_8_Table(i).ele1_upval + eme_chi_basic_cal_8_Table(i).ele2_upval + eme_chi_basic_cal_8_Table(i).ele3_upval + eme_chi_basic_cal_8_Table(i).ele4_upval + eme_chi_basic_cal_8_Table(i).ele5_upval + eme_chi_basic_cal_8_Table(i).ele6_upval + eme_chi_basic_cal_8_Table(i).mid1_upval + eme_chi_basic_cal_8_Table(i).mid2_upval + eme_chi_basic_cal_8_Table(i).mid3_upval + eme_chi_basic_cal_8_Table(i).high1_upval + eme_chi_basic_cal_8_Table(i).high2_upval + eme_chi_basic_cal_8_Table(i).high3_upval + eme_chi_basic_cal_8_Table(i).uni1_upval + eme_chi_basic_cal_8_Table(i).uni2_upval + eme_chi_basic_cal_8_Table(i).uni3_upval + eme_chi_basic_cal_8_Table(i).uni4_upval + eme_chi_basic_cal_8_Table(i).uni5_upval + eme_chi_basic_cal_8_Table(i).uni6_upval, 0, MidpointRounding.AwayFromZero))
                Next
            End If
            ' A Double is assigned to Text directly, which compiles because Option Strict is Off.
            maininc_chi_edu_all_val_label8.Text = all_amount_val
            maininc_chi_edu_all_upval_label8.Text = all_amount_upval
            ' Both totals are saved to the same row that ele_val_up wrote.
            Eme_chi_edu_tblTableAdapter.all_val_up(all_amount_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl3_8_Table(0).emergency_pat_no, eme_chi_edu_tbl3_8_Table(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(all_amount_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl3_8_Table(0).emergency_pat_no, eme_chi_edu_tbl3_8_Table(0).child_edu_no)
            ' cals gets the form's family and pattern selection controls before the recalculation
            ' call, so it works on the same selection.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maininc_chi_edu_all_cal(Me)
        End If
    End Sub
    ''' <summary>
    ''' Middle-school counterpart of the elementary handler: three yearly values, the key "中学校" plus
    ''' mid_school_mno, and the eme_chi_edu_tbl3_2 row.
    ''' </summary>
    Private Sub maininc_chi_edu_mid_school_val2_Validated(sender As Object, e As System.EventArgs) Handles maininc_chi_edu_mid_school_val2.Validated
        Eme_chi_edu_tbl3_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(MoneyDataSet)

        Dim eme_chi_edu_tbl3_2_Table As moneyDataSet.eme_chi_edu_tbl3_2DataTable = Eme_chi_edu_tbl3_2TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim fam_pat_tbl_Table As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim cal_b_date() As String = Split(fam_pat_tbl_Table(0).base_date, "/")
        Dim Increase_budget_pay_tbl_table As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' Same percentage as in the elementary handler; 3 gives a factor of 1.03.
        Dim edui_up_per As Decimal = Increase_budget_pay_tbl_table(0).education_up_per
        Dim fam_fs_bd_Table As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl3_2_Table(0).child_edu_fs_no)

        Dim first_val As Double
        Dim next_val As Double
        Dim deno As Double
        Dim input_val As Double
        ' A blank or non-numeric entry leaves input_val at 0, so all three years become 0.
        Double.TryParse(maininc_chi_edu_mid_school_val2.Text, input_val)

        ' No matching edu_mst row means only the save above takes effect.
        Dim edu_in_elemental_tbl As moneyDataSet.edu_mstDataTable = Edu_mstTableAdapter.GetData("中学校" & eme_chi_edu_tbl3_2_Table(0).mid_school_mno)
        If edu_in_elemental_tbl.Rows.Count > 0 Then

            If eme_chi_edu_tbl3_2_Table(0).sch_status_mno = "中学校" Then
                If (eme_chi_edu_tbl3_2_Table(0).sch_status_grade <> 1) Then
                    ' The typed amount is split evenly over the remaining middle-school years.
                    ' Example: school_age 3, grade 2 gives 2 years, and 90,001 gives
                    ' Ceiling(45,000.5) = 45,001 a year.
                    first_val = Ceiling(input_val / ToDouble(edu_in_elemental_tbl(0).school_age - eme_chi_edu_tbl3_2_Table(0).sch_status_grade + 1))
                    next_val = first_val
                Else
                    ' Weighted split for a first-year student: first year weighted by
                    ' first_year_money, the later years by next_year_money.
                    deno = ToDouble(edu_in_elemental_tbl(0).first_year_money + edu_in_elemental_tbl(0).next_year_money * (edu_in_elemental_tbl(0).school_age - 1))
                    first_val = Ceiling(input_val * ToDouble(edu_in_elemental_tbl(0).first_year_money) / deno)
                    next_val = Ceiling(input_val * ToDouble(edu_in_elemental_tbl(0).next_year_money) / deno)
                End If
            ElseIf eme_chi_edu_tbl3_2_Table(0).sch_status_mno = "大学" Or eme_chi_edu_tbl3_2_Table(0).sch_status_mno = "高校" Then
                first_val = 0
                next_val = first_val
            Else
                ' Every other status, including empty, kindergarten and elementary school, gets
                ' the weighted split.
                deno = ToDouble(edu_in_elemental_tbl(0).first_year_money + edu_in_elemental_tbl(0).next_year_money * (edu_in_elemental_tbl(0).school_age - 1))
                first_val = Ceiling(input_val * ToDouble(edu_in_elemental_tbl(0).first_year_money) / deno)
                next_val = Ceiling(input_val * ToDouble(edu_in_elemental_tbl(0).next_year_money) / deno)
            End If
            ' exp counts years after the base date, starting at 0 for the current grade and adding
            ' 1 per later year.
            Dim exp As Double = 0
            Dim mid3_upval As Double
            Dim mid3_val As Double
            Dim mid2_upval As Double
            Dim mid2_val As Double
            Dim mid1_upval As Double
            Dim mid1_val As Double
            ' These branches test only the grade number; with a high-school or university status
            ' next_val is 0, so they store zeros, and a grade outside 1 to 3 leaves the values at
            ' 0.
            If eme_chi_edu_tbl3_2_Table(0).sch_status_grade = 3 Then
                mid1_val = 0
                mid1_upval = 0
                mid2_val = 0
                mid2_upval = 0
                exp = exp
                mid3_val = next_val
                mid3_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * next_val
            End If
            If eme_chi_edu_tbl3_2_Table(0).sch_status_grade = 2 Then
                mid1_val = 0
                mid1_upval = 0
                exp = exp
                mid2_val = next_val
                mid2_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * next_val
                exp = exp + 1
                mid3_val = next_val
                mid3_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * next_val
            End If
            If eme_chi_edu_tbl3_2_Table(0).sch_status_grade = 1 Then
                exp = exp
                mid1_val = first_val
                ' Only a first-year student uses first_val, for year 1.
                mid1_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * first_val
                exp = exp + 1
                mid2_val = next_val
                mid2_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * next_val
                exp = exp + 1
                mid3_val = next_val
                mid3_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * next_val
            End If
            ' This block also runs when the status is kindergarten or elementary school. It then
            ' replaces whatever the grade branches set, because such a child has not reached
            ' middle school yet.
            If eme_chi_edu_tbl3_2_Table(0).sch_status_mno = "" Or eme_chi_edu_tbl3_2_Table(0).sch_status_mno = "幼稚園" Or eme_chi_edu_tbl3_2_Table(0).sch_status_mno = "小学校" Then
                Dim nen_sa As Double
                ' Same school-year age as in the elementary handler: birthdays on or before April
                ' 1 add one, and base dates on or before April 1 subtract one.
                If (fam_fs_bd_Table(0).Isfam_birthdayNull() = False) Then
                    Dim birth_day_Str As String = fam_fs_bd_Table(0).fam_birthday
                    Dim cal_birth_day() As String = Split(birth_day_Str, "/")
                    nen_sa = CDbl(cal_b_date(0)) - CDbl(cal_birth_day(0))
                    If (CDbl(cal_birth_day(1)) = 4 And CDbl(cal_birth_day(2)) = 1) Or CDbl(cal_birth_day(1)) < 4 Then
                        nen_sa = nen_sa + 1
                    End If
                End If
                If ((CDbl(cal_b_date(1)) = 4 And CDbl(cal_b_date(2)) = 1) Or CDbl(cal_b_date(1)) < 4) Then
                    nen_sa = nen_sa - 1
                End If
                ' The offset is 13, six more than the elementary handler's 7. Example: nen_sa 10
                ' gives exponent 3 for the first middle-school year and 5 for the third.
                Dim num_chk As Integer = 13 - nen_sa
                exp = num_chk
                mid1_val = first_val
                mid1_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * first_val
                exp = exp + 1
                mid2_val = next_val
                mid2_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * next_val
                exp = exp + 1
                mid3_val = next_val
                mid3_upval = Pow(ToDouble(1 + edui_up_per / 100), exp) * next_val
            End If
            ' Writes the three plain and three adjusted yearly values to the row keyed by family
            ' number, pattern number, emergency_pat_no and child_edu_no.
            Eme_chi_edu_tblTableAdapter.mid_val_up(mid1_val, mid2_val, mid3_val, mid1_upval, mid2_upval, mid3_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl3_2_Table(0).emergency_pat_no, eme_chi_edu_tbl3_2_Table(0).child_edu_no)
            Dim eme_chi_basic_cal_2_Table As moneyDataSet.eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 2, 3)
            Dim all_amount_val As Double
            Dim all_amount_upval As Double
            ' As in the elementary handler, only the last row's sums survive the loop, and no rows
            ' gives totals of 0.
            If (eme_chi_basic_cal_2_Table.Rows.Count > 0) Then
                For i As Integer = 0 To eme_chi_basic_cal_2_Table.Rows.Count - 1
                    all_amount_val = eme_chi_basic_cal_2_Table(i).kind_school_val + eme_chi_basic_cal_2_Table(i).ele_school_val + eme_chi_basic_cal_2_Table(i).mid_school_val + eme_chi_basic_cal_2_Table(i).high_school_val + eme_chi_basic_cal_2_Table(i).univ_school_val
                    ' Adds all 24 yearly upval columns across the stages and rounds to a whole
                    ' number, with halves away from zero.
                    all_amount_upval = ToDouble(Math.Round(eme_chi_basic_cal_2_Table(i).kind1_upval + eme_chi_basic_cal_2_Table(i).kind2_upval + eme_chi_basic_cal_2_Table(i).kind3_upval + eme_chi_basic_cal_2_Table(i).kind4_upval + eme_chi_basic_cal_2_Table(i).kind5_upval + eme_chi_basic_cal_2_Table(i).kind6_upval + eme_chi_basic_cal_2_Table(i).ele1_upval + eme_chi_basic_cal_2_Table(i).ele2_upval + eme_chi_basic_cal_2_Table(i).ele3_upval + eme_chi_basic_cal_2_Table(i).ele4_upval + eme_chi_basic_cal_2_Table(i).ele5_upval + eme_chi_basic_cal_2_Table(i).ele6_upval + eme_chi_basic_cal_2_Table(i).mid1_upval + eme_chi_basic_cal_2_Table(i).mid2_upval + eme_chi_basic_cal_2_Table(i).mid3_upval + eme_chi_basic_cal_2_Table(i).high1_upval + eme_chi_basic_cal_2_Table(i).high2_upval + eme_chi_basic_cal_2_Table(i).high3_upval + eme_chi_basic_cal_2_Table(i).uni1_upval + eme_chi_basic_cal_2_Table(i).uni2_upval + eme_chi_basic_cal_2_Table(i).uni3_upval + eme_chi_basic_cal_2_Table(i).uni4_upval + eme_chi_basic_cal_2_Table(i).uni5_upval + eme_chi_basic_cal_2_Table(i).uni6_upval, 0, MidpointRounding.AwayFromZero))
                Next
            End If
            ' The pattern-2 labels receive the totals, again through an implicit conversion to
            ' text.
            maininc_chi_edu_all_val_label2.Text = all_amount_val
            maininc_chi_edu_all_upval_label2.Text = all_amount_upval
            Eme_chi_edu_tblTableAdapter.all_val_up(all_amount_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl3_2_Table(0).emergency_pat_no, eme_chi_edu_tbl3_2_Table(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(all_amount_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl3_2_Table(0).emergency_pat_no, eme_chi_edu_tbl3_2_Table(0).child_edu_no)
            ' The selection controls are handed to cals before the recalculation, as in the
            ' elementary handler.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maininc_chi_edu_all_cal(Me)
        End If
    End Sub
End Class
