' Recomputes the high-school cost plan for one child slot after its amount box passes validation;
' the two handlers are identical except that they use slot 6 or slot 7 and that slot's table,
' binding source and labels. Each handler saves pending edits and then re-reads several records:
' the child's education row, the plan's base date, the education increase rate, and the child's
' family-structure row. It then looks up the school master row keyed by "高校" plus the row's
' high-school code. The entered total is split into first-year and later-year amounts, spread
' across three yearly slots with compounded increases, and written back. Finally the slot's rows
' are re-read and totalled for the labels and the database, and the selectors are handed to cals
' before its recalculation runs.
Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.Data.OleDb

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Entry boxes for the high-school total of slots 7 and 6; WithEvents lets the Handles clauses
    ''' below attach their Validated events.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_high_school_val7 As System.Windows.Forms.TextBox
    Friend WithEvents maineme_chi_edu_high_school_val6 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs after the slot 6 box validates, so the amount it reads has already passed the form's
    ''' validation.
    ''' </summary>
    Private Sub maineme_chi_edu_high_school_val6_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_high_school_val6.Validated
        ' Committing the edit and saving the dataset must come before the GetData calls below,
        ' because those re-query the database; without this they would read the value from before
        ' the edit.
        Eme_chi_edu_tbl1_6BindingSource.EndEdit()
        TableAdapterManager.UpdateAll(MoneyDataSet)
        Dim high_school_val As Double
        ' If the text does not parse, TryParse leaves high_school_val at 0, so an empty or invalid
        ' box plans zero cost.
        Double.TryParse(maineme_chi_edu_high_school_val6.Text, high_school_val)
        ' Every Item(0) below assumes its query returned at least one row; an empty result throws
        ' instead of skipping the calculation.
        Dim eme_chi_edu_tbl_0 As moneyDataSet.eme_chi_edu_tbl1_6DataTable = Eme_chi_edu_tbl1_6TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim fam_pat_tbl_0 As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' The base date is read as year, month and day at indexes 0, 1 and 2; a non-numeric part
        ' makes the later CDbl calls throw.
        Dim sptdt As String() = Split(fam_pat_tbl_0.Item(0).base_date, "/")

        Dim increase_pay_tbl_0 As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' A percentage, so 2 here means a 2% rise per year in the compounding below.
        Dim kyouiku_up_per As Decimal = increase_pay_tbl_0.Item(0).education_up_per

        Dim fam_stru_tbl_0 As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl_0.Item(0).child_edu_fs_no)
        Dim first_hval, next_hval, fyear_money As Double


        ' The master row is found by the name "高校" (high school) followed by the row's high-school
        ' code.
        Dim highedu_name As String = "高校" & eme_chi_edu_tbl_0.Item(0).high_school_mno
        Dim edu_mst_0 = Edu_mstTableAdapter.GetData(highedu_name)
        Dim fval1, fval2, fval3, uvl1, uvl2, uvl3 As Double
        Dim ptn As Double
        Dim eme_chi_edu_tbl_0_u As moneyDataSet.eme_chi_edu_tblDataTable
        Dim all_val As Double
        Dim upall_val As Double

        ' With no matching master row, nothing is recalculated or written, although the save above
        ' has already happened.
        If edu_mst_0.Rows.Count > 0 Then

            If eme_chi_edu_tbl_0.Item(0).sch_status_mno = "高校" Then
                If eme_chi_edu_tbl_0.Item(0).sch_status_grade <> 1 Then
                    ' Mid-course, the entry is spread evenly over the remaining years, the current
                    ' one included. Example: 900000 with school_age 3 and grade 2 gives 450000 per
                    ' year.
                    first_hval = Math.Ceiling(high_school_val / Convert.ToDouble((edu_mst_0.Item(0).school_age - eme_chi_edu_tbl_0.Item(0).sch_status_grade + 1)))
                    next_hval = first_hval
                Else
                    ' Grade 1 of high school splits the total in proportion to the master's yearly
                    ' fees. Example: first 500000, next 400000 and school_age 3 give fyear_money
                    ' 1300000, so an entry of 650000 gives 250000 and 200000.
                    fyear_money = Convert.ToDouble(edu_mst_0.Item(0).first_year_money + edu_mst_0.Item(0).next_year_money * (edu_mst_0.Item(0).school_age - 1))
                    first_hval = Math.Ceiling(high_school_val * Convert.ToDouble(edu_mst_0.Item(0).first_year_money) / fyear_money)
                    next_hval = Math.Ceiling(high_school_val * Convert.ToDouble(edu_mst_0.Item(0).next_year_money) / fyear_money)
                End If
            ElseIf eme_chi_edu_tbl_0.Item(0).sch_status_mno = "大学" Then
                first_hval = 0
                next_hval = first_hval
            Else
                fyear_money = Convert.ToDouble(edu_mst_0.Item(0).first_year_money + edu_mst_0.Item(0).next_year_money * (edu_mst_0.Item(0).school_age - 1))
                first_hval = Math.Ceiling(high_school_val * Convert.ToDouble(edu_mst_0.Item(0).first_year_money) / fyear_money)
                next_hval = Math.Ceiling(high_school_val * Convert.ToDouble(edu_mst_0.Item(0).next_year_money) / fyear_money)
            End If

            ' ptn is the number of years of increase applied to each slot, starting at 0 for the
            ' current year.
            ptn = 0
            ' In grade 3 only the final year is still to be paid, and at the current price.
            If eme_chi_edu_tbl_0.Item(0).sch_status_grade = 3 Then
                fval1 = 0
                uvl1 = 0
                fval2 = 0
                uvl2 = 0
                ptn = ptn
                fval3 = next_hval
                uvl3 = (1 + kyouiku_up_per / 100) ^ ptn * next_hval
            End If
            ' In grade 2, years 2 and 3 remain, compounded 0 and 1 times.
            If eme_chi_edu_tbl_0.Item(0).sch_status_grade = 2 Then
                fval1 = 0
                uvl1 = 0
                ptn = ptn
                fval2 = next_hval
                uvl2 = (1 + kyouiku_up_per / 100) ^ ptn * next_hval
                ptn = ptn + 1
                fval3 = next_hval
                uvl3 = (1 + kyouiku_up_per / 100) ^ ptn * next_hval
            End If
            ' Grade 1 fills all three years with exponents 0, 1 and 2. Example: 200000 at 1.5% in
            ' year 3 gives 1.015^2 × 200000 = 206045.
            If eme_chi_edu_tbl_0.Item(0).sch_status_grade = 1 Then
                ptn = ptn
                fval1 = first_hval
                uvl1 = (1 + kyouiku_up_per / 100) ^ ptn * first_hval
                ptn = ptn + 1
                fval2 = next_hval
                uvl2 = (1 + kyouiku_up_per / 100) ^ ptn * next_hval
                ptn = ptn + 1
                fval3 = next_hval
                uvl3 = (1 + kyouiku_up_per / 100) ^ ptn * next_hval
            End If


            ' For an empty status, kindergarten, elementary or middle school (幼稚園, 小学校, 中学校), this
            ' block overwrites the slot values set above. High school is then assumed to start at
            ' school age 16, and every year is compounded from that start.
            If eme_chi_edu_tbl_0.Item(0).sch_status_mno = "" Or eme_chi_edu_tbl_0.Item(0).sch_status_mno = "幼稚園" Or eme_chi_edu_tbl_0.Item(0).sch_status_mno = "小学校" Or eme_chi_edu_tbl_0.Item(0).sch_status_mno = "中学校" Then
                Dim val_16 As Integer
                Dim per_16 As Double

                ' Without a birthday, per_16 stays 0 before the base-date step, so val_16 ends as
                ' 16 or 17.
                If fam_stru_tbl_0.Item(0).Isfam_birthdayNull = False Then
                    Dim spdt1 As String() = Split(fam_stru_tbl_0.Item(0).fam_birthday, "/")
                    per_16 = CDbl(sptdt(0)) - CDbl(spdt1(0))
                    ' A child born before April, or on April 1, belongs to the earlier school
                    ' year, so a year is added to the age count.
                    If (CDbl(spdt1(1)) = 4 And CDbl(spdt1(2)) = 1) Or CDbl(spdt1(1)) < 4 Then
                        per_16 = per_16 + 1
                    End If
                End If
                ' A base date before April, or on April 1, still falls in the previous school
                ' year, so a year is taken off.
                If (CDbl(sptdt(1)) = 4 And CDbl(sptdt(2)) = 1) Or CDbl(sptdt(1)) < 4 Then
                    per_16 = per_16 - 1
                End If

                ' val_16 is the number of years from the base date to the first high-school year.
                ' Example: with a birth year 10 before the base year, a birthday in May and a base
                ' date in June, per_16 is 10 and val_16 is 6.
                val_16 = 16 - per_16

                ' Year 1 is compounded val_16 times, year 2 val_16+1 times and year 3 val_16+2
                ' times.
                ptn = val_16
                fval1 = first_hval
                uvl1 = (1 + kyouiku_up_per / 100) ^ ptn * first_hval
                ptn = ptn + 1
                fval2 = next_hval
                uvl2 = (1 + kyouiku_up_per / 100) ^ ptn * next_hval
                ptn = ptn + 1
                fval3 = next_hval
                uvl3 = (1 + kyouiku_up_per / 100) ^ ptn * next_hval
            End If

            ' The row is addressed by family number, pattern number, emergency_pat_no and
            ' child_edu_no, all taken from the selector boxes and the row read above.
            Eme_chi_edu_tblTableAdapter.high_val_up(fval1, fval2, fval3, uvl1, uvl2, uvl3, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl_0.Item(0).emergency_pat_no, eme_chi_edu_tbl_0.Item(0).child_edu_no)

            ' Re-reads the slot 6 rows so the totals include the high-school values just written.
            eme_chi_edu_tbl_0_u = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 6, 1)
            If eme_chi_edu_tbl_0_u.Rows.Count > 0 Then
                ' Each pass replaces both totals, so with several rows the last row's sums are the
                ' ones kept; with no rows, both totals stay 0.
                For i = 0 To eme_chi_edu_tbl_0_u.Rows.Count - 1
                    all_val = eme_chi_edu_tbl_0_u.Item(i).kind_school_val + eme_chi_edu_tbl_0_u.Item(i).ele_school_val + eme_chi_edu_tbl_0_u.Item(i).mid_school_val + eme_chi_edu_tbl_0_u.Item(i).high_school_val + eme_chi_edu_tbl_0_u.Item(i).univ_school_val
                    ' The grand total of the 24 yearly increased amounts is rounded to a whole
                    ' number, with halves rounded away from zero.
                    upall_val = Math.Round((eme_chi_edu_tbl_0_u.Item(i).kind1_upval + eme_chi_edu_tbl_0_u.Item(i).kind2_upval + eme_chi_edu_tbl_0_u.Item(i).kind3_upval + eme_chi_edu_tbl_0_u.Item(i).kind4_upval + eme_chi_edu_tbl_0_u.Item(i).kind5_upval + eme_chi_edu_tbl_0_u.Item(i).kind6_upval + eme_chi_edu_tbl_0_u.Item(i).ele1_upval + eme_chi_edu_tbl_0_u.Item(i).ele2_upval + eme_chi_edu_tbl_0_u.Item(i).ele3_upval + eme_chi_edu_tbl_0_u.Item(i).ele4_upval + eme_chi_edu_tbl_0_u.Item(i).ele5_upval + eme_chi_edu_tbl_0_u.Item(i).ele6_upval + eme_chi_edu_tbl_0_u.Item(i).mid1_upval + eme_chi_edu_tbl_0_u.Item(i).mid2_upval + eme_chi_edu_tbl_0_u.Item(i).mid3_upval + eme_chi_edu_tbl_0_u.Item(i).high1_upval + eme_chi_edu_tbl_0_u.Item(i).high2_upval + eme_chi_edu_tbl_0_u.Item(i).high3_upval + eme_chi_edu_tbl_0_u.Item(i).uni1_upval + eme_chi_edu_tbl_0_u.Item(i).uni2_upval + eme_chi_edu_tbl_0_u.Item(i).uni3_upval + eme_chi_edu_tbl_0_u.Item(i).uni4_upval + eme_chi_edu_tbl_0_u.Item(i).uni5_upval + eme_chi_edu_tbl_0_u.Item(i).uni6_upval), 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' Both Double totals are converted to text implicitly for the labels.
            maineme_chi_edu_all_val_label6.Text = all_val
            maineme_chi_edu_all_upval_label6.Text = upall_val

            ' The unrounded plain total and the rounded increased total are stored against the
            ' same row that was updated above.
            Eme_chi_edu_tblTableAdapter.all_val_up(all_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl_0.Item(0).emergency_pat_no, eme_chi_edu_tbl_0.Item(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(upall_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl_0.Item(0).emergency_pat_no, eme_chi_edu_tbl_0.Item(0).child_edu_no)

            ' cals is given the form's current selector controls before the call, which receives
            ' the form itself.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maineme_chi_edu_all_cal(Me)
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the slot 6 handler, but using slot 7's binding source, table adapter, query
    ''' key and labels.
    ''' </summary>
    Private Sub maineme_chi_edu_high_school_val7_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_high_school_val7.Validated
        Eme_chi_edu_tbl1_7BindingSource.EndEdit()
        TableAdapterManager.UpdateAll(MoneyDataSet)
        Dim high_school_val As Double
        Double.TryParse(maineme_chi_edu_high_school_val7.Text, high_school_val)
        ' Loads slot 7's education row; the later master lookup and the family-structure query
        ' depend on it.
        Dim eme_chi_edu_tbl_0 As moneyDataSet.eme_chi_edu_tbl1_7DataTable = Eme_chi_edu_tbl1_7TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim fam_pat_tbl_0 As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim sptdt As String() = Split(fam_pat_tbl_0.Item(0).base_date, "/")

        Dim increase_pay_tbl_0 As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim kyouiku_up_per As Decimal = increase_pay_tbl_0.Item(0).education_up_per

        Dim fam_stru_tbl_0 As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl_0.Item(0).child_edu_fs_no)

        Dim first_hval, next_hval, fyear_money As Double

        ' As in slot 6, the master key is "高校" followed by this row's high-school code.
        Dim highedu_name As String = "高校" & eme_chi_edu_tbl_0.Item(0).high_school_mno
        Dim edu_mst_0 = Edu_mstTableAdapter.GetData(highedu_name)
        Dim fval1, fval2, fval3, uvl1, uvl2, uvl3 As Double
        Dim ptn As Double
        Dim eme_chi_edu_tbl_0_u As moneyDataSet.eme_chi_edu_tblDataTable
        Dim all_val As Double
        Dim upall_val As Double
        ' With no matching master row, the handler stops after the save.
        If edu_mst_0.Rows.Count > 0 Then

            If eme_chi_edu_tbl_0.Item(0).sch_status_mno = "高校" Then
                If eme_chi_edu_tbl_0.Item(0).sch_status_grade <> 1 Then
                    ' Even split over the remaining years, current year included, as in slot 6.
                    first_hval = Math.Ceiling(high_school_val / Convert.ToDouble((edu_mst_0.Item(0).school_age - eme_chi_edu_tbl_0.Item(0).sch_status_grade + 1)))
                    next_hval = first_hval
                Else
                    fyear_money = Convert.ToDouble(edu_mst_0.Item(0).first_year_money + edu_mst_0.Item(0).next_year_money * (edu_mst_0.Item(0).school_age - 1))
                    first_hval = Math.Ceiling(high_school_val * Convert.ToDouble(edu_mst_0.Item(0).first_year_money) / fyear_money)
                    next_hval = Math.Ceiling(high_school_val * Convert.ToDouble(edu_mst_0.Item(0).next_year_money) / fyear_money)
                End If
            ElseIf eme_chi_edu_tbl_0.Item(0).sch_status_mno = "大学" Then
                first_hval = 0
                next_hval = first_hval
            Else
                ' Not yet in high school: the proportional split by first-year and later-year
                ' fees.
                fyear_money = Convert.ToDouble(edu_mst_0.Item(0).first_year_money + edu_mst_0.Item(0).next_year_money * (edu_mst_0.Item(0).school_age - 1))
                first_hval = Math.Ceiling(high_school_val * Convert.ToDouble(edu_mst_0.Item(0).first_year_money) / fyear_money)
                next_hval = Math.Ceiling(high_school_val * Convert.ToDouble(edu_mst_0.Item(0).next_year_money) / fyear_money)
            End If

            ptn = 0
            ' The grade checks set exponents 0, then 0 and 1, then 0, 1 and 2 for grades 3, 2 and
            ' 1.
            If eme_chi_edu_tbl_0.Item(0).sch_status_grade = 3 Then
                fval1 = 0
                uvl1 = 0
                fval2 = 0
                uvl2 = 0
                ptn = ptn
                fval3 = next_hval
                uvl3 = (1 + kyouiku_up_per / 100) ^ ptn * next_hval
            End If
            If eme_chi_edu_tbl_0.Item(0).sch_status_grade = 2 Then
                fval1 = 0
                uvl1 = 0
                ptn = ptn
                fval2 = next_hval
                uvl2 = (1 + kyouiku_up_per / 100) ^ ptn * next_hval
                ptn = ptn + 1
                fval3 = next_hval
                uvl3 = (1 + kyouiku_up_per / 100) ^ ptn * next_hval
            End If
            If eme_chi_edu_tbl_0.Item(0).sch_status_grade = 1 Then
                ptn = ptn
                fval1 = first_hval
                uvl1 = (1 + kyouiku_up_per / 100) ^ ptn * first_hval
                ptn = ptn + 1
                fval2 = next_hval
                uvl2 = (1 + kyouiku_up_per / 100) ^ ptn * next_hval
                ptn = ptn + 1
                fval3 = next_hval
                uvl3 = (1 + kyouiku_up_per / 100) ^ ptn * next_hval
            End If


            ' For pre-high-school statuses, the three years are pushed to start val_16 years
            ' ahead.
            If eme_chi_edu_tbl_0.Item(0).sch_status_mno = "" Or eme_chi_edu_tbl_0.Item(0).sch_status_mno = "幼稚園" Or eme_chi_edu_tbl_0.Item(0).sch_status_mno = "小学校" Or eme_chi_edu_tbl_0.Item(0).sch_status_mno = "中学校" Then
                Dim val_16 As Integer
                Dim per_16 As Double

                If fam_stru_tbl_0.Item(0).Isfam_birthdayNull = False Then
                    Dim spdt1 As String() = Split(fam_stru_tbl_0.Item(0).fam_birthday, "/")
                    per_16 = CDbl(sptdt(0)) - CDbl(spdt1(0))
                    If (CDbl(spdt1(1)) = 4 And CDbl(spdt1(2)) = 1) Or CDbl(spdt1(1)) < 4 Then
                        per_16 = per_16 + 1
                    End If
                End If
                ' The same April rule as the birthday step, applied to the base date.
                If (CDbl(sptdt(1)) = 4 And CDbl(sptdt(2)) = 1) Or CDbl(sptdt(1)) < 4 Then
                    per_16 = per_16 - 1
                End If

                ' 16 minus the school-year age gives the years until high school begins.
                val_16 = 16 - per_16

                ptn = val_16
                fval1 = first_hval
                uvl1 = (1 + kyouiku_up_per / 100) ^ ptn * first_hval
                ptn = ptn + 1
                fval2 = next_hval
                uvl2 = (1 + kyouiku_up_per / 100) ^ ptn * next_hval
                ptn = ptn + 1
                fval3 = next_hval
                uvl3 = (1 + kyouiku_up_per / 100) ^ ptn * next_hval
            End If

            ' Writes the three plain and three increased amounts for slot 7's row.
            Eme_chi_edu_tblTableAdapter.high_val_up(fval1, fval2, fval3, uvl1, uvl2, uvl3, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl_0.Item(0).emergency_pat_no, eme_chi_edu_tbl_0.Item(0).child_edu_no)

            ' Queries with 7 in place of slot 6's 6, with the same final argument, 1.
            eme_chi_edu_tbl_0_u = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 7, 1)
            If eme_chi_edu_tbl_0_u.Rows.Count > 0 Then
                For i = 0 To eme_chi_edu_tbl_0_u.Rows.Count - 1
                    all_val = eme_chi_edu_tbl_0_u.Item(i).kind_school_val + eme_chi_edu_tbl_0_u.Item(i).ele_school_val + eme_chi_edu_tbl_0_u.Item(i).mid_school_val + eme_chi_edu_tbl_0_u.Item(i).high_school_val + eme_chi_edu_tbl_0_u.Item(i).univ_school_val
                    upall_val = Math.Round((eme_chi_edu_tbl_0_u.Item(i).kind1_upval + eme_chi_edu_tbl_0_u.Item(i).kind2_upval + eme_chi_edu_tbl_0_u.Item(i).kind3_upval + eme_chi_edu_tbl_0_u.Item(i).kind4_upval + eme_chi_edu_tbl_0_u.Item(i).kind5_upval + eme_chi_edu_tbl_0_u.Item(i).kind6_upval + eme_chi_edu_tbl_0_u.Item(i).ele1_upval + eme_chi_edu_tbl_0_u.Item(i).ele2_upval + eme_chi_edu_tbl_0_u.Item(i).ele3_upval + eme_chi_edu_tbl_0_u.Item(i).ele4_upval + eme_chi_edu_tbl_0_u.Item(i).ele5_upval + eme_chi_edu_tbl_0_u.Item(i).ele6_upval + eme_chi_edu_tbl_0_u.Item(i).mid1_upval + eme_chi_edu_tbl_0_u.Item(i).mid2_upval + eme_chi_edu_tbl_0_u.Item(i).mid3_upval + eme_chi_edu_tbl_0_u.Item(i).high1_upval + eme_chi_edu_tbl_0_u.Item(i).high2_upval + eme_chi_edu_tbl_0_u.Item(i).high3_upval + eme_chi_edu_tbl_0_u.Item(i).uni1_upval + eme_chi_edu_tbl_0_u.Item(i).uni2_upval + eme_chi_edu_tbl_0_u.Item(i).uni3_upval + eme_chi_edu_tbl_0_u.Item(i).uni4_upval + eme_chi_edu_tbl_0_u.Item(i).uni5_upval + eme_chi_edu_tbl_0_u.Item(i).uni6_upval), 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' The totals from the last row read are shown in slot 7's labels.
            maineme_chi_edu_all_val_label7.Text = all_val
            maineme_chi_edu_all_upval_label7.Text = upall_val

            Eme_chi_edu_tblTableAdapter.all_val_up(all_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl_0.Item(0).emergency_pat_no, eme_chi_edu_tbl_0.Item(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(upall_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl_0.Item(0).emergency_pat_no, eme_chi_edu_tbl_0.Item(0).child_edu_no)

            ' cals is handed the current selectors before recalculating the whole form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maineme_chi_edu_all_cal(Me)
        End If
    End Sub

End Class
