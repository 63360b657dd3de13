' Recalculates one child's elementary-school costs after the elementary amount box passes
' validation. The handler commits the pending edit and saves the dataset. It then reads the
' child's education row, the plan's base date, the education increase rate, the child's
' family-structure row and the school master row. It spreads the entered total over six school
' years and works out a compounded growth figure for each year, writing both sets through the
' education table adapter. Finally it re-reads the rows to total every stage, stores and shows
' those totals, and hands off to cals for the wider recalculation.
Option Explicit On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the summed school cost without growth; the label declared below shows the summed cost
    ''' with growth.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_all_val_label6 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_ele_school_val6 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Writes the twelve elementary per-year figures and the two totals back to the education
    ''' table, and re-reads its rows for totalling.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tblTableAdapter
    ''' <summary>
    ''' Holds the edit from the amount box; the edit is ended before the dataset is saved so the
    ''' typed value is included.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl4_6BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Reads the child's education row for the selected family and pattern numbers; only its first
    ''' row is used.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl4_6TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tbl4_6TableAdapter
    Friend WithEvents subinc_chi_edu_all_upval_label6 As System.Windows.Forms.Label

    Private Sub subinc_chi_edu_ele_school_val6_Validated(sender As System.Object, e As System.EventArgs) Handles subinc_chi_edu_ele_school_val6.Validated

        ' Pushes the pending edit into the dataset row first; without this, UpdateAll would save
        ' the old value.
        Eme_chi_edu_tbl4_6BindingSource.EndEdit()

        ' Saves all changed tables so that the queries below read the stored state.
        TableAdapterManager.UpdateAll(MoneyDataSet)

        'childedutrgetnoバインドソース
        Dim childedunoDatatable4_6 As moneyDataSet.eme_chi_edu_tbl4_6DataTable
        ' Every query here indexes row (0), so each must return at least one row or the handler
        ' throws.
        childedunoDatatable4_6 = Eme_chi_edu_tbl4_6TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim fampatDatatable As moneyDataSet.fam_pat_tblDataTable
        fampatDatatable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim idate() As String
        ' base_date is split on "/" and its three parts are later compared as year, month and day.
        idate = Split(fampatDatatable(0).base_date, "/")

        '増加率
        Dim increase_budgetDatatable As moneyDataSet.increase_budget_pay_tblDataTable
        increase_budgetDatatable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' A percentage per year; 2 gives a yearly growth factor of 1.02.
        Dim edu_up_per As Decimal = increase_budgetDatatable(0).education_up_per
        'バインドソース
        Dim familystructureDatatable2 As moneyDataSet.fam_stru_tblDataTable
        ' Looks up the child's own family row, which is used only for the birthday in the
        ' not-yet-in-school case.
        familystructureDatatable2 = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, childedunoDatatable4_6(0).child_edu_fs_no)

        Dim child_birthday As String
        Dim ele_val5 As Double
        Dim ele_val6 As Double

        Dim ele6_val, ele5_val, ele4_val, ele3_val, ele2_val, ele1_val As Double
        Dim ele6_upval, ele5_upval, ele4_upval, ele3_upval, ele2_upval, ele1_upval As Double
        Dim kansan_val As Double
        Dim school_all_val6 As Double
        Dim school_all_upval6 As Double

        Dim valmoneyDatatable4_6 As moneyDataSet.eme_chi_edu_tblDataTable

        Dim start_year As Integer
        Dim now_age As Double

        '小学校費を求める
        Dim stdmdn As String
        ' The master key is the literal prefix plus the chosen school code; if no master row
        ' matches, nothing below runs and nothing is written.
        stdmdn = "小学校" + childedunoDatatable4_6(0).ele_school_mno
        Dim edu_mstDatatable3 As moneyDataSet.edu_mstDataTable
        edu_mstDatatable3 = Edu_mstTableAdapter.GetData(stdmdn)
        Dim ele_total As Double
        ' A blank or non-numeric entry leaves ele_total at 0, which zeroes every year.
        Double.TryParse(subinc_chi_edu_ele_school_val6.Text, ele_total)
        If edu_mstDatatable3.Rows.Count > 0 Then
            ' ele_val5 is the first-year amount and ele_val6 the amount for each later year.
            If childedunoDatatable4_6(0).sch_status_mno = "小学校" Then
                If childedunoDatatable4_6(0).sch_status_grade <> 1 Then
                    ' The entry is split equally over the remaining years and rounded up, so the
                    ' stored years can add up to slightly more than the entry. Example: school_age
                    ' 6, grade 4 and an entry of 300001 give three years of 100001.
                    ele_val5 = Math.Ceiling(ele_total / CDbl(edu_mstDatatable3(0).school_age - childedunoDatatable4_6(0).sch_status_grade + 1))

                    ele_val6 = ele_val5
                Else
                    ' For a first grader the total is weighted by the master's first-year and
                    ' later-year costs. Example: first 100000, next 50000 and school_age 6 give
                    ' total_money6 350000, so an entry of 700000 yields 200000 for year one and
                    ' 100000 for each of the five later years.
                    Dim total_money6 As Double
                    total_money6 = CDbl(edu_mstDatatable3(0).first_year_money + edu_mstDatatable3(0).next_year_money * (edu_mstDatatable3(0).school_age - 1))
                    ele_val5 = Math.Ceiling(ele_total * CDbl(edu_mstDatatable3(0).first_year_money) / total_money6)
                    ele_val6 = Math.Ceiling(ele_total * CDbl(edu_mstDatatable3(0).next_year_money) / total_money6)
                End If
            ElseIf childedunoDatatable4_6(0).sch_status_mno = "大学" Or childedunoDatatable4_6(0).sch_status_mno = "高校" Or childedunoDatatable4_6(0).sch_status_mno = "中学校" Then
                ' A child already at a later school stage gets no elementary cost.
                ele_val5 = 0
                ele_val6 = ele_val5
            Else
                ' Any other status, including kindergarten and blank, uses the same
                ' master-weighted split as first grade.
                Dim total_money6 As Double
                total_money6 = CDbl(edu_mstDatatable3(0).first_year_money + edu_mstDatatable3(0).next_year_money * (edu_mstDatatable3(0).school_age - 1))
                ele_val5 = Math.Ceiling(ele_total * CDbl(edu_mstDatatable3(0).first_year_money) / total_money6)
                ele_val6 = Math.Ceiling(ele_total * CDbl(edu_mstDatatable3(0).next_year_money) / total_money6)
            End If

            ' kansan_val is the number of growth years applied: the current grade gets exponent 0
            ' and each later year one more.
            kansan_val = 0

            ' The grade blocks test only the grade number, not the school stage, so a
            ' middle-school child in grade 2 also runs one, with ele_val6 already 0. Years before
            ' the current grade are set to 0.
            If childedunoDatatable4_6(0).sch_status_grade = 6 Then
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
                kansan_val = kansan_val
                ele6_val = ele_val6
                ele6_upval = (1 + edu_up_per / 100) ^ kansan_val * ele_val6
            End If

            ' Example: at a 2 percent rate, grade 5 stores ele_val6 for year 5 and ele_val6 × 1.02
            ' for year 6.
            If childedunoDatatable4_6(0).sch_status_grade = 5 Then
                ele1_val = 0
                ele1_upval = 0
                ele2_val = 0
                ele2_upval = 0
                ele3_val = 0
                ele3_upval = 0
                ele4_val = 0
                ele4_upval = 0
                kansan_val = kansan_val
                ele5_val = ele_val6
                ele5_upval = (1 + edu_up_per / 100) ^ kansan_val * ele_val6
                kansan_val += 1
                ele6_val = ele_val6
                ele6_upval = (1 + edu_up_per / 100) ^ kansan_val * ele_val6
            End If

            If childedunoDatatable4_6(0).sch_status_grade = 4 Then
                ele1_val = 0
                ele1_upval = 0
                ele2_val = 0
                ele2_upval = 0
                ele3_val = 0
                ele3_upval = 0
                kansan_val = kansan_val
                ele4_val = ele_val6
                ele4_upval = (1 + edu_up_per / 100) ^ kansan_val * ele_val6
                kansan_val += 1
                ele5_val = ele_val6
                ele5_upval = (1 + edu_up_per / 100) ^ kansan_val * ele_val6
                kansan_val += 1
                ele6_val = ele_val6
                ele6_upval = (1 + edu_up_per / 100) ^ kansan_val * ele_val6
            End If

            If childedunoDatatable4_6(0).sch_status_grade = 3 Then
                ele1_val = 0
                ele1_upval = 0
                ele2_val = 0
                ele2_upval = 0
                kansan_val = kansan_val
                ele3_val = ele_val6
                ele3_upval = (1 + edu_up_per / 100) ^ kansan_val * ele_val6
                kansan_val += 1
                ele4_val = ele_val6
                ele4_upval = (1 + edu_up_per / 100) ^ kansan_val * ele_val6
                kansan_val += 1
                ele5_val = ele_val6
                ele5_upval = (1 + edu_up_per / 100) ^ kansan_val * ele_val6
                kansan_val += 1
                ele6_val = ele_val6
                ele6_upval = (1 + edu_up_per / 100) ^ kansan_val * ele_val6
            End If

            If childedunoDatatable4_6(0).sch_status_grade = 2 Then
                ele1_val = 0
                ele1_upval = 0
                kansan_val = kansan_val
                ele2_val = ele_val6
                ele2_upval = (1 + edu_up_per / 100) ^ kansan_val * ele_val6
                kansan_val += 1
                ele3_val = ele_val6
                ele3_upval = (1 + edu_up_per / 100) ^ kansan_val * ele_val6
                kansan_val += 1
                ele4_val = ele_val6
                ele4_upval = (1 + edu_up_per / 100) ^ kansan_val * ele_val6
                kansan_val += 1
                ele5_val = ele_val6
                ele5_upval = (1 + edu_up_per / 100) ^ kansan_val * ele_val6
                kansan_val += 1
                ele6_val = ele_val6
                ele6_upval = (1 + edu_up_per / 100) ^ kansan_val * ele_val6
            End If

            ' Only grade 1 uses the first-year amount ele_val5; the other grades treat their
            ' current year as a later year.
            If childedunoDatatable4_6(0).sch_status_grade = 1 Then
                kansan_val = kansan_val
                ele1_val = ele_val5
                ele1_upval = (1 + edu_up_per / 100) ^ kansan_val * ele_val5
                kansan_val += 1
                ele2_val = ele_val6
                ele2_upval = (1 + edu_up_per / 100) ^ kansan_val * ele_val6
                kansan_val += 1
                ele3_val = ele_val6
                ele3_upval = (1 + edu_up_per / 100) ^ kansan_val * ele_val6
                kansan_val += 1
                ele4_val = ele_val6
                ele4_upval = (1 + edu_up_per / 100) ^ kansan_val * ele_val6
                kansan_val += 1
                ele5_val = ele_val6
                ele5_upval = (1 + edu_up_per / 100) ^ kansan_val * ele_val6
                kansan_val += 1
                ele6_val = ele_val6
                ele6_upval = (1 + edu_up_per / 100) ^ kansan_val * ele_val6
            End If

            ' For a child not yet in school, this block runs after any grade block and overwrites
            ' all six years, with growth starting start_year years out.
            If childedunoDatatable4_6(0).sch_status_mno = "" Or childedunoDatatable4_6(0).sch_status_mno = "幼稚園" Then
                If Not familystructureDatatable2(0).Isfam_birthdayNull() Then
                    Dim birth_date() As String
                    child_birthday = familystructureDatatable2(0).fam_birthday
                    birth_date = Split(child_birthday, "/")
                    ' Age in school-year terms: the difference in years, plus one for a birthday
                    ' from January 1 to April 1, minus one when the base date falls on or before
                    ' April 1. With a null birthday the age starts from 0.
                    now_age = CDbl(idate(0)) - CDbl(birth_date(0))
                    ' And binds tighter than Or, so this reads (April and day 1) Or any month
                    ' before April.
                    If CDbl(birth_date(1)) = 4 And CDbl(birth_date(2)) = 1 Or CDbl(birth_date(1)) < 4 Then
                        now_age += 1
                    End If
                End If
                If CDbl(idate(1)) = 4 And CDbl(idate(2)) = 1 Or CDbl(idate(1)) < 4 Then
                    now_age -= 1
                End If
                ' Example: now_age 5 gives start_year 2, so year 1 is grown by two years and year
                ' 6 by seven.
                start_year = CInt(7 - now_age)
                kansan_val = start_year
                ele1_val = ele_val5
                ele1_upval = (1 + edu_up_per / 100) ^ kansan_val * ele_val5
                kansan_val += 1
                ele2_val = ele_val6
                ele2_upval = (1 + edu_up_per / 100) ^ kansan_val * ele_val6
                kansan_val += 1
                ele3_val = ele_val6
                ele3_upval = (1 + edu_up_per / 100) ^ kansan_val * ele_val6
                kansan_val += 1
                ele4_val = ele_val6
                ele4_upval = (1 + edu_up_per / 100) ^ kansan_val * ele_val6
                kansan_val += 1
                ele5_val = ele_val6
                ele5_upval = (1 + edu_up_per / 100) ^ kansan_val * ele_val6
                kansan_val += 1
                ele6_val = ele_val6
                ele6_upval = (1 + edu_up_per / 100) ^ kansan_val * ele_val6
            End If

            ' Writes all twelve figures to the row keyed by family, pattern, emergency pattern and
            ' child education number.
            Eme_chi_edu_tblTableAdapter.ele_val_up(ele1_val, ele2_val, ele3_val, ele4_val, ele5_val, ele6_val, ele1_upval, ele2_upval, ele3_upval, ele4_upval, ele5_upval, ele6_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, childedunoDatatable4_6(0).emergency_pat_no, childedunoDatatable4_6(0).child_edu_no)

            ' Re-reads the rows after the write so the totals include the new elementary figures.
            valmoneyDatatable4_6 = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 6, 4)

            If valmoneyDatatable4_6.Rows.Count > 0 Then
                ' Each pass overwrites both totals, so the values kept are those of the last row
                ' returned.
                For k As Integer = 0 To valmoneyDatatable4_6.Rows.Count - 1
                    school_all_val6 = valmoneyDatatable4_6(k).kind_school_val + valmoneyDatatable4_6(k).ele_school_val + valmoneyDatatable4_6(k).mid_school_val + valmoneyDatatable4_6(k).high_school_val + valmoneyDatatable4_6(k).univ_school_val
                    ' The growth total is rounded to a whole number with halves away from zero;
                    ' the plain total is not rounded.
                    school_all_upval6 = CDbl(Math.Round(valmoneyDatatable4_6(k).kind1_upval + valmoneyDatatable4_6(k).kind2_upval + valmoneyDatatable4_6(k).kind3_upval + valmoneyDatatable4_6(k).kind4_upval + valmoneyDatatable4_6(k).kind5_upval + valmoneyDatatable4_6(k).kind6_upval + _
                                             valmoneyDatatable4_6(k).ele1_upval + valmoneyDatatable4_6(k).ele2_upval + valmoneyDatatable4_6(k).ele3_upval + valmoneyDatatable4_6(k).ele4_upval + valmoneyDatatable4_6(k).ele5_upval + valmoneyDatatable4_6(k).ele6_upval + _
                                            valmoneyDatatable4_6(k).mid1_upval + valmoneyDatatable4_6(k).mid2_upval + valmoneyDatatable4_6(k).mid3_upval + valmoneyDatatable4_6(k).high1_upval + valmoneyDatatable4_6(k).high2_upval + valmoneyDatatable4_6(k).high3_upval + _
                                            valmoneyDatatable4_6(k).uni1_upval + valmoneyDatatable4_6(k).uni2_upval + valmoneyDatatable4_6(k).uni3_upval + valmoneyDatatable4_6(k).uni4_upval + valmoneyDatatable4_6(k).uni5_upval + valmoneyDatatable4_6(k).uni6_upval, 0, MidpointRounding.AwayFromZero))
                Next
            End If
            ' The Double totals are converted to text implicitly.
            subinc_chi_edu_all_val_label6.Text = school_all_val6
            subinc_chi_edu_all_upval_label6.Text = school_all_upval6
            ' Stores the plain total first, then the growth total, on the same keyed row.
            Eme_chi_edu_tblTableAdapter.all_val_up(school_all_val6, plan_sel_family_no.Text, sel_fami_pat_no.Text, childedunoDatatable4_6(0).emergency_pat_no, childedunoDatatable4_6(0).child_edu_no)

            Eme_chi_edu_tblTableAdapter.upall_val_up(school_all_upval6, plan_sel_family_no.Text, sel_fami_pat_no.Text, childedunoDatatable4_6(0).emergency_pat_no, childedunoDatatable4_6(0).child_edu_no)

            ' cals receives the two selector controls before its calculation is called with this
            ' form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subinc_chi_edu_all_cal(Me)
        End If
    End Sub

End Class
