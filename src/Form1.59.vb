' Recomputes a child's elementary-school cost schedule whenever the elementary total text box is
' validated, then saves it and refreshes the totals. The handler first commits pending edits and
' saves the dataset. It then reads the child-education row, the plan's base date, the education
' increase percentage and the child's family-structure row, all keyed by the selected family and
' pattern numbers. It spreads the typed total over six yearly slots, inflates each slot by the
' increase percentage compounded per year ahead, and writes the slots back. Finally it reloads the
' summed figures, shows them in the two labels, stores them, and passes control to cals for the
' wider recalculation.
Imports System.Windows.Forms
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Data
Imports System.Math
Imports System.Data.SqlServerCe
Imports Excel = Microsoft.Office.Interop.Excel
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents subeme_chi_edu_all_val_label7 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_ele_school_val7 As System.Windows.Forms.TextBox
    Friend WithEvents Eme_chi_edu_tbl2_7TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tbl2_7TableAdapter
    Friend WithEvents subeme_chi_edu_all_upval_label7 As System.Windows.Forms.Label

    ''' <summary>
    ''' Runs on Validated, so it fires only after the text box has accepted its value. Every lookup
    ''' below takes row (0) without checking for rows, so the selected family and pattern must
    ''' already have matching child-education, pattern, increase and family-structure rows.
    ''' </summary>
    Private Sub subeme_chi_edu_ele_school_val7_Validated(sender As Object, e As EventArgs) Handles subeme_chi_edu_ele_school_val7.Validated
        ' Ending the edit and saving before any GetData call lets the queries below read the value
        ' the user just typed rather than the stored one.
        Eme_chi_edu_tbl2_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim eme_chi_edu_tbl1 As moneyDataSet.eme_chi_edu_tbl2_7DataTable = Eme_chi_edu_tbl2_7TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim t_bl2 As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim mon(), mont As String
        ' The base date is split on "/" into year, month and day parts, which the kindergarten age
        ' calculation further down uses.
        mont = t_bl2(0).base_date
        mon = Split(mont, "/")
        Dim ch_up_per_tbl As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' The percentage is the yearly growth rate; the slot values are multiplied by (1 +
        ' up_per/100) raised to the number of years ahead.
        Dim up_per As Decimal = ch_up_per_tbl(0).education_up_per
        Dim fam_stru_tbl As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl1(0).child_edu_fs_no)
        Dim fir_val As Double
        Dim ele_sch_total As Double
        ' Text that does not parse leaves the total at zero, so every slot becomes zero rather
        ' than raising an error.
        Double.TryParse(subeme_chi_edu_ele_school_val7.Text, ele_sch_total)
        Dim nex_up_val, all_cost, ch_idd, all_cost1 As Double
        Dim ele1_val, ele2_val, ele3_val, ele4_val, ele5_val, ele6_val As Double
        Dim ele1_upval, ele2_upval, ele3_upval, ele4_upval, ele5_upval, ele6_upval As Double
        Dim s1 As String = "小学校" & eme_chi_edu_tbl1(0).ele_school_mno
        Dim edu_tbl2 As moneyDataSet.edu_mstDataTable
        ' The master row is found by joining the fixed prefix with the child's elementary code;
        ' with no master row nothing is recalculated or saved beyond the initial UpdateAll.
        edu_tbl2 = Edu_mstTableAdapter.GetData(s1)
        If edu_tbl2.Rows.Count > 0 Then
            If eme_chi_edu_tbl1(0).sch_status_mno = "小学校" Then
                If eme_chi_edu_tbl1(0).sch_status_grade <> 1 Then
                    ' A child already past grade 1 splits the total evenly over the remaining
                    ' years including the current one, rounded up. For example, 600000 with
                    ' school_age 6 at grade 3 gives 600000 / 4 = 150000 per year.
                    fir_val = Ceiling(ele_sch_total / (edu_tbl2(0).school_age - eme_chi_edu_tbl1(0).sch_status_grade + 1))
                    nex_up_val = fir_val
                Else
                    ' In grade 1 the total is split by the master's weights of first year versus
                    ' later years. With first 100, next 50 and six years, all_cost = 100 + 50 × 5
                    ' = 350, so a total of 700 gives fir_val 200 and nex_up_val 100.
                    all_cost = edu_tbl2(0).first_year_money + edu_tbl2(0).next_year_money * (edu_tbl2(0).school_age - 1)
                    fir_val = Ceiling(ele_sch_total * CDbl(edu_tbl2(0).first_year_money) / all_cost)
                    nex_up_val = Ceiling(ele_sch_total * CDbl(edu_tbl2(0).next_year_money) / all_cost)
                End If
            ElseIf eme_chi_edu_tbl1(0).sch_status_mno = "大学" Or eme_chi_edu_tbl1(0).sch_status_mno = "高校" Or eme_chi_edu_tbl1(0).sch_status_mno = "中学校" Then
                ' A child whose current status is a later stage gets zero for every elementary
                ' slot.
                fir_val = 0
                nex_up_val = fir_val
            Else
                ' Any other status, including kindergarten or blank, uses the same weighted split
                ' as a first-grader because the child has not yet started.
                all_cost = edu_tbl2(0).first_year_money + edu_tbl2(0).next_year_money * (edu_tbl2(0).school_age - 1)
                fir_val = Ceiling(ele_sch_total * CDbl(edu_tbl2(0).first_year_money) / all_cost)
                nex_up_val = Ceiling(ele_sch_total * CDbl(edu_tbl2(0).next_year_money) / all_cost)
            End If
            ' ch_idd is the exponent, counting years ahead of the current year; the current
            ' grade's slot uses zero, so it is not inflated.
            ch_idd = 0
            ' Each grade block zeroes the slots for years already finished and fills the current
            ' and later slots. Grades outside 1 to 6 match no block and leave all slots at zero.
            If eme_chi_edu_tbl1(0).sch_status_grade = 6 Then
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
                ch_idd = ch_idd
                ele6_val = nex_up_val
                ele6_upval = nex_up_val * (1 + up_per / 100) ^ ch_idd
            End If
            ' For example, grade 5 with nex_up_val 100 and up_per 2 gives ele5_upval 100 and
            ' ele6_upval 100 × 1.02 = 102.
            If eme_chi_edu_tbl1(0).sch_status_grade = 5 Then
                ele1_val = 0
                ele1_upval = 0
                ele2_val = 0
                ele2_upval = 0
                ele3_val = 0
                ele3_upval = 0
                ele4_val = 0
                ele4_upval = 0
                ch_idd = ch_idd
                ele5_val = nex_up_val
                ele5_upval = nex_up_val * (1 + up_per / 100) ^ ch_idd
                ch_idd = ch_idd + 1
                ele6_val = nex_up_val
                ele6_upval = nex_up_val * (1 + up_per / 100) ^ ch_idd
            End If
            If eme_chi_edu_tbl1(0).sch_status_grade = 4 Then
                ele1_val = 0
                ele1_upval = 0
                ele2_val = 0
                ele2_upval = 0
                ele3_val = 0
                ele3_upval = 0
                ch_idd = ch_idd
                ele4_val = nex_up_val
                ele4_upval = nex_up_val * (1 + up_per / 100) ^ ch_idd
                ch_idd = ch_idd + 1
                ele5_val = nex_up_val
                ele5_upval = nex_up_val * (1 + up_per / 100) ^ ch_idd
                ch_idd = ch_idd + 1
                ele6_val = nex_up_val
                ele6_upval = nex_up_val * (1 + up_per / 100) ^ ch_idd
            End If
            If eme_chi_edu_tbl1(0).sch_status_grade = 3 Then
                ele1_val = 0
                ele1_upval = 0
                ele2_val = 0
                ele2_upval = 0
                ch_idd = ch_idd
                ele3_val = nex_up_val
                ele3_upval = nex_up_val * (1 + up_per / 100) ^ ch_idd
                ch_idd = ch_idd + 1
                ele4_val = nex_up_val
                ele4_upval = nex_up_val * (1 + up_per / 100) ^ ch_idd
                ch_idd = ch_idd + 1
                ele5_val = nex_up_val
                ele5_upval = nex_up_val * (1 + up_per / 100) ^ ch_idd
                ch_idd = ch_idd + 1
                ele6_val = nex_up_val
                ele6_upval = nex_up_val * (1 + up_per / 100) ^ ch_idd
            End If
            If eme_chi_edu_tbl1(0).sch_status_grade = 2 Then
                ele1_val = 0
                ele1_upval = 0
                ch_idd = ch_idd
                ele2_val = nex_up_val
                ele2_upval = nex_up_val * (1 + up_per / 100) ^ ch_idd
                ch_idd = ch_idd + 1
                ele3_val = nex_up_val
                ele3_upval = nex_up_val * (1 + up_per / 100) ^ ch_idd
                ch_idd = ch_idd + 1
                ele4_val = nex_up_val
                ele4_upval = nex_up_val * (1 + up_per / 100) ^ ch_idd
                ch_idd = ch_idd + 1
                ele5_val = nex_up_val
                ele5_upval = nex_up_val * (1 + up_per / 100) ^ ch_idd
                ch_idd = ch_idd + 1
                ele6_val = nex_up_val
                ele6_upval = nex_up_val * (1 + up_per / 100) ^ ch_idd
            End If
            If eme_chi_edu_tbl1(0).sch_status_grade = 1 Then
                ch_idd = ch_idd
                ' Only the first-grade slot takes fir_val; every later slot takes nex_up_val,
                ' which may differ under the weighted split.
                ele1_val = fir_val
                ele1_upval = fir_val * (1 + up_per / 100) ^ ch_idd
                ch_idd = ch_idd + 1
                ele2_val = nex_up_val
                ele2_upval = nex_up_val * (1 + up_per / 100) ^ ch_idd
                ch_idd = ch_idd + 1
                ele3_val = nex_up_val
                ele3_upval = nex_up_val * (1 + up_per / 100) ^ ch_idd
                ch_idd = ch_idd + 1
                ele4_val = nex_up_val
                ele4_upval = nex_up_val * (1 + up_per / 100) ^ ch_idd
                ch_idd = ch_idd + 1
                ele5_val = nex_up_val
                ele5_upval = nex_up_val * (1 + up_per / 100) ^ ch_idd
                ch_idd = ch_idd + 1
                ele6_val = nex_up_val
                ele6_upval = nex_up_val * (1 + up_per / 100) ^ ch_idd
            End If
            ' This runs after the grade blocks and overrides them when sch_status_mno is "" or 幼稚園. The
            ' age comes from the year difference, adjusted for birthdays and base dates that fall
            ' on or before April 1.
            If eme_chi_edu_tbl1(0).sch_status_mno = "" Or eme_chi_edu_tbl1(0).sch_status_mno = "幼稚園" Then
                Dim r_l, s1p() As String
                If Not fam_stru_tbl(0).Isfam_birthdayNull = True Then
                    r_l = fam_stru_tbl(0).fam_birthday
                    s1p = Split(r_l, "/")
                    ' Subtracting the split parts relies on Visual Basic converting the strings to
                    ' numbers. With no birthday recorded, all_cost1 starts from zero and only the
                    ' base-date adjustment applies.
                    all_cost1 = mon(0) - s1p(0)
                    If s1p(1) = 4 And s1p(2) = 1 Or s1p(1) < 4 Then all_cost1 = all_cost1 + 1
                End If
                If mon(1) = 4 And mon(2) = 1 Or mon(1) < 4 Then all_cost1 = all_cost1 - 1
                ' The exponent for grade 1 is the number of years until entry at age 7 minus the
                ' computed age. An age of 4 starts the first slot at exponent 3 and the sixth at
                ' 8.
                Dim all_es As Integer = CInt(7 - all_cost1)
                ch_idd = all_es
                ele1_val = fir_val
                ele1_upval = fir_val * (1 + up_per / 100) ^ ch_idd
                ch_idd = ch_idd + 1
                ele2_val = nex_up_val
                ele2_upval = nex_up_val * (1 + up_per / 100) ^ ch_idd
                ch_idd = ch_idd + 1
                ele3_val = nex_up_val
                ele3_upval = nex_up_val * (1 + up_per / 100) ^ ch_idd
                ch_idd = ch_idd + 1
                ele4_val = nex_up_val
                ele4_upval = nex_up_val * (1 + up_per / 100) ^ ch_idd
                ch_idd = ch_idd + 1
                ele5_val = nex_up_val
                ele5_upval = nex_up_val * (1 + up_per / 100) ^ ch_idd
                ch_idd = ch_idd + 1
                ele6_val = nex_up_val
                ele6_upval = nex_up_val * (1 + up_per / 100) ^ ch_idd
            End If
            ' Writes the twelve plain and inflated slot values to the child-education row
            ' identified by family, pattern, emergency pattern and child number.
            Eme_chi_edu_tblTableAdapter.ele_val_up(ele1_val, ele2_val, ele3_val, ele4_val, ele5_val, ele6_val, ele1_upval, ele2_upval, ele3_upval, ele4_upval, ele5_upval, ele6_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl1(0).emergency_pat_no, eme_chi_edu_tbl1(0).child_edu_no)
            ' The saved rows are read back here so that the totals include every stage's slots,
            ' not only the elementary ones just written.
            Dim eme_chi_edu_tbl As moneyDataSet.eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 7, 2)
            Dim i As Integer
            Dim val1, valtp As Double
            If eme_chi_edu_tbl.Rows.Count > 0 Then
                ' Each pass assigns val1 and valtp rather than adding to them, so they hold the
                ' final row's figures; with no rows both stay zero.
                For i = 0 To eme_chi_edu_tbl.Rows.Count - 1
                    val1 = eme_chi_edu_tbl(i).kind_school_val + eme_chi_edu_tbl(i).ele_school_val + eme_chi_edu_tbl(i).mid_school_val + eme_chi_edu_tbl(i).high_school_val + eme_chi_edu_tbl(i).univ_school_val
                    ' The inflated total is rounded to a whole number with halves away from zero,
                    ' while the plain total val1 is not rounded.
                    valtp = CDbl(Math.Round(eme_chi_edu_tbl(i).kind1_upval + eme_chi_edu_tbl(i).kind2_upval + eme_chi_edu_tbl(i).kind3_upval + eme_chi_edu_tbl(i).kind4_upval + eme_chi_edu_tbl(i).kind5_upval + eme_chi_edu_tbl(i).kind6_upval + eme_chi_edu_tbl(i).ele1_upval + eme_chi_edu_tbl(i).ele2_upval + eme_chi_edu_tbl(i).ele3_upval + eme_chi_edu_tbl(i).ele4_upval + eme_chi_edu_tbl(i).ele5_upval + eme_chi_edu_tbl(i).ele6_upval + eme_chi_edu_tbl(i).mid1_upval + eme_chi_edu_tbl(i).mid2_upval + eme_chi_edu_tbl(i).mid3_upval + eme_chi_edu_tbl(i).high1_upval + eme_chi_edu_tbl(i).high2_upval + eme_chi_edu_tbl(i).high3_upval + eme_chi_edu_tbl(i).uni1_upval + eme_chi_edu_tbl(i).uni2_upval + eme_chi_edu_tbl(i).uni3_upval + eme_chi_edu_tbl(i).uni4_upval + eme_chi_edu_tbl(i).uni5_upval + eme_chi_edu_tbl(i).uni6_upval, 0, MidpointRounding.AwayFromZero))
                Next
            End If
            subeme_chi_edu_all_val_label7.Text = val1
            subeme_chi_edu_all_upval_label7.Text = valtp
            ' Both totals are stored on the same row that received the slot values, keeping the
            ' labels and the table in step.
            Eme_chi_edu_tblTableAdapter.all_val_up(val1, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl1(0).emergency_pat_no, eme_chi_edu_tbl1(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(valtp, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl1(0).emergency_pat_no, eme_chi_edu_tbl1(0).child_edu_no)
            ' cals receives the two selection controls before the call because
            ' subeme_chi_edu_all_cal is given only the form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subeme_chi_edu_all_cal(Me)
        End If
    End Sub
End Class
