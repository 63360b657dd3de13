' Recomputes the high-school cost breakdown for one child's education row whenever one of two
' high-school amount boxes passes validation, then refreshes the education totals. Each handler
' commits pending edits, then reads the child row, the plan's base date, the education increase
' percentage, the child's family-structure row and the matching edu_mst row. It splits the entered
' total across the high-school years, grows each year by the increase rate compounded over a year
' offset k, and saves the six results with high_val_up. It then re-reads eme_chi_edu_tbl, saves
' and displays the all_val/upall_val totals and calls cals.subinc_chi_edu_all_cal. The two
' handlers differ only in the bound table (tbl4_2 or tbl4_3), the labels and the third GetData
' argument (2 or 3).
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The _val3 box drives the second handler below and the _val2 box drives the first; each
    ''' handler reads its own box's text as the total.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_high_school_val3 As System.Windows.Forms.TextBox
    Friend WithEvents subinc_chi_edu_high_school_val2 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Works on eme_chi_edu_tbl4_2 for the family and pattern currently shown in plan_sel_family_no
    ''' and sel_fami_pat_no.
    ''' </summary>
    Private Sub subinc_chi_edu_high_school_val2_Validated(sender As Object, e As EventArgs) Handles subinc_chi_edu_high_school_val2.Validated
        ' EndEdit and UpdateAll must run before the GetData calls below, or the adapters would
        ' read the row as it was before the edit.
        Eme_chi_edu_tbl4_2BindingSource.EndEdit()
        TableAdapterManager.UpdateAll(MoneyDataSet)
        Dim high_total As Double
        ' On text that does not parse, TryParse leaves high_total at 0, so every amount derived
        ' below becomes 0 instead of raising.
        Double.TryParse(subinc_chi_edu_high_school_val2.Text, high_total)

        ' Only row 0 is used, so an empty result throws at the first datatable5_2(0) access.
        Dim datatable5_2 As moneyDataSet.eme_chi_edu_tbl4_2DataTable = Eme_chi_edu_tbl4_2TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim fam_pat_tbl As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' base_date is split on "/" and temp(0), temp(1) and temp(2) are later read as year, month
        ' and day.
        Dim temp() As String = Split(fam_pat_tbl(0).base_date, "/")

        Dim increase_budget_pay_tbl As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        ' education_up_per is a percentage, so a value of 2 becomes a yearly factor of 1.02 in the
        ' growth formulas below.
        Dim up_per As Decimal = increase_budget_pay_tbl(0).education_up_per

        Dim fam_stru_tbl As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, datatable5_2(0).child_edu_fs_no)

        Dim school_up_val As Double
        Dim sh_next_school_year_up_val As Double
        Dim next_year_mon As Double

        ' The master key is the literal "高校" prefix joined to high_school_mno; if no master row
        ' matches, nothing is computed or saved.
        Dim six_edumst_mno As String = "高校" & datatable5_2(0).high_school_mno
        Dim six_edumst_tbl As moneyDataSet.edu_mstDataTable = Edu_mstTableAdapter.GetData(six_edumst_mno)
        If six_edumst_tbl.Rows.Count > 0 Then
            ' school_up_val is the first slot's amount and sh_next_school_year_up_val the amount
            ' for each later slot.
            If datatable5_2(0).sch_status_mno = "高校" Then
                If datatable5_2(0).sch_status_grade <> 1 Then
                    ' Past the first grade the total is split evenly over the years left,
                    ' school_age - grade + 1, rounded up: total 900000, school_age 3, grade 2
                    ' gives 450000 per year.
                    school_up_val = Math.Ceiling((high_total / ((six_edumst_tbl(0).school_age) - CDec(datatable5_2(0).sch_status_grade) + 1)))
                    sh_next_school_year_up_val = school_up_val
                Else
                    ' Year one is weighted by first_year_money and each later year by
                    ' next_year_money: with 300 and 200 and school_age 3, next_year_mon is 700, so
                    ' a total of 700000 yields 300000 and then 200000 per year.
                    next_year_mon = six_edumst_tbl(0).first_year_money + (six_edumst_tbl(0).next_year_money * (six_edumst_tbl(0).school_age - 1))
                    school_up_val = Math.Ceiling(((high_total * CDbl(six_edumst_tbl(0).first_year_money)) / next_year_mon))
                    sh_next_school_year_up_val = Math.Ceiling(((high_total * CDbl(six_edumst_tbl(0).next_year_money)) / next_year_mon))
                End If
            ElseIf datatable5_2(0).sch_status_mno = "大学" Then
                ' Status "大学" zeroes both per-year amounts, so every slot saved below is 0.
                school_up_val = 0
                sh_next_school_year_up_val = school_up_val
            Else
                ' Any other status uses the same proportional split as grade 1; the age block
                ' further down then sets the growth offset for the listed statuses.
                next_year_mon = six_edumst_tbl(0).first_year_money + (six_edumst_tbl(0).next_year_money * (six_edumst_tbl(0).school_age - 1))
                school_up_val = Math.Ceiling(((high_total * CDbl(six_edumst_tbl(0).first_year_money)) / next_year_mon))
                sh_next_school_year_up_val = Math.Ceiling(((high_total * CDbl(six_edumst_tbl(0).next_year_money)) / next_year_mon))
            End If

            ' k is the number of years of growth applied to a slot; each later slot adds one.
            Dim k As Double = 0


            ' The base amounts two_thr, two_sec and two_fir pair with the grown amounts three_up5,
            ' two_up5 and thr_thr_mon5, matching the argument order of high_val_up.
            Dim two_thr_mon5 As Double
            Dim two_sec_mon5 As Double
            Dim two_fir_mon5 As Double
            Dim thr_thr_mon5 As Double
            Dim three_up5 As Double
            Dim two_up5 As Double

            ' Grade 3 fills only the last slot with k at 0, so its grown amount equals its base;
            ' the earlier slots are zeroed.
            If datatable5_2(0).sch_status_grade = 3 Then
                two_thr_mon5 = 0
                three_up5 = 0
                two_sec_mon5 = 0
                two_up5 = 0
                k = k
                two_fir_mon5 = sh_next_school_year_up_val
                thr_thr_mon5 = (1 + (up_per / 100)) ^ k * sh_next_school_year_up_val
            End If
            ' Grade 2 fills the last two slots: 450000 at 2% gives 450000 with no growth, then
            ' 459000 after one year.
            If datatable5_2(0).sch_status_grade = 2 Then
                two_thr_mon5 = 0
                three_up5 = 0
                k = k
                two_sec_mon5 = sh_next_school_year_up_val
                two_up5 = (1 + (up_per / 100)) ^ k * sh_next_school_year_up_val
                k += 1
                two_fir_mon5 = sh_next_school_year_up_val
                thr_thr_mon5 = (1 + (up_per / 100)) ^ k * sh_next_school_year_up_val
            End If
            ' Grade 1 gives the three slots 0, 1 and 2 years of growth: with 300000 and 200000 at
            ' 2% that is 300000, 204000 and 208080.
            If datatable5_2(0).sch_status_grade = 1 Then
                k = k
                two_thr_mon5 = school_up_val
                three_up5 = (1 + (up_per / 100)) ^ k * school_up_val
                k += 1
                two_sec_mon5 = sh_next_school_year_up_val
                two_up5 = (1 + (up_per / 100)) ^ k * sh_next_school_year_up_val
                k += 1
                two_fir_mon5 = sh_next_school_year_up_val
                thr_thr_mon5 = (1 + (up_per / 100)) ^ k * sh_next_school_year_up_val
            End If
            ' For the listed earlier statuses this block runs after the grade blocks and
            ' overwrites all six values, starting k at an offset derived from the child's age at
            ' the base date.
            If datatable5_2(0).sch_status_mno = "" Or datatable5_2(0).sch_status_mno = "幼稚園" Or datatable5_2(0).sch_status_mno = "小学校" Or datatable5_2(0).sch_status_mno = "中学校" Then
                Dim temp_date_count As Double
                If Not fam_stru_tbl(0).Isfam_birthdayNull Then
                    Dim fam_birth As String = fam_stru_tbl(0).fam_birthday
                    Dim temp_fam_birth() As String = Split(fam_birth, "/")
                    ' The starting count is the base year minus the birth year.
                    temp_date_count = CDbl(temp(0)) - CDbl(temp_fam_birth(0))
                    ' A birthday before April or on April 1 adds one year to the count.
                    If (CDbl(temp_fam_birth(1)) = 4 And CDbl(temp_fam_birth(2)) = 1) Or CDbl(temp_fam_birth(1)) < 4 Then
                        temp_date_count += 1
                    End If
                End If
                ' A base date before April or on April 1 takes one year off the count.
                If (CDbl(temp(1)) = 4 And CDbl(temp(2)) = 1) Or CDbl(temp(1)) < 4 Then
                    temp_date_count -= 1
                End If
                ' With a year difference of 10 and both dates after April 1, k starts at 6; a
                ' birth month of March raises the count to 11 and k falls to 5.
                Dim temp_k As Integer = 16 - temp_date_count
                k = temp_k
                two_thr_mon5 = school_up_val
                three_up5 = (1 + (up_per / 100)) ^ k * school_up_val
                k += 1
                two_sec_mon5 = sh_next_school_year_up_val
                two_up5 = (1 + (up_per / 100)) ^ k * sh_next_school_year_up_val
                k += 1
                two_fir_mon5 = sh_next_school_year_up_val
                thr_thr_mon5 = (1 + (up_per / 100)) ^ k * sh_next_school_year_up_val
            End If

            ' Saves the six amounts on the row keyed by family, pattern, emergency_pat_no and
            ' child_edu_no; status and grade combinations not matched above save zeros.
            Eme_chi_edu_tblTableAdapter.high_val_up(two_thr_mon5, two_sec_mon5, two_fir_mon5, three_up5, two_up5, thr_thr_mon5, plan_sel_family_no.Text, sel_fami_pat_no.Text, datatable5_2(0).emergency_pat_no, datatable5_2(0).child_edu_no)
            ' Read after high_val_up so the sums below include the amounts just saved.
            Dim datatable5_9 As moneyDataSet.eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 2, 4)
            Dim edu_all_val As Double
            Dim edu_upall_val As Double
            If datatable5_9.Rows.Count > 0 Then
                For i As Integer = 0 To datatable5_9.Rows.Count - 1
                    ' Adds the five school-stage amounts; the yearly grown amounts are summed
                    ' separately on the next line.
                    edu_all_val = datatable5_9(i).kind_school_val + datatable5_9(i).ele_school_val + datatable5_9(i).mid_school_val + datatable5_9(i).high_school_val + datatable5_9(i).univ_school_val
                    ' The sum of all yearly grown amounts is rounded to whole units with halves
                    ' away from zero, so 1234.5 becomes 1235.
                    edu_upall_val = Math.Round(datatable5_9(i).kind1_upval + datatable5_9(i).kind2_upval + datatable5_9(i).kind3_upval + datatable5_9(i).kind4_upval + datatable5_9(i).kind5_upval + datatable5_9(i).kind6_upval + datatable5_9(i).ele1_upval + datatable5_9(i).ele2_upval + datatable5_9(i).ele3_upval + datatable5_9(i).ele4_upval + datatable5_9(i).ele5_upval + datatable5_9(i).ele6_upval + datatable5_9(i).mid1_upval + datatable5_9(i).mid2_upval + datatable5_9(i).mid3_upval + datatable5_9(i).high1_upval + datatable5_9(i).high2_upval + datatable5_9(i).high3_upval + datatable5_9(i).uni1_upval + datatable5_9(i).uni2_upval + datatable5_9(i).uni3_upval + datatable5_9(i).uni4_upval + datatable5_9(i).uni5_upval + datatable5_9(i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' The Double totals are converted to text implicitly, and both labels show 0 when no
            ' rows come back.
            subinc_chi_edu_all_val_label2.Text = edu_all_val
            subinc_chi_edu_all_upval_label2.Text = edu_upall_val
            ' Both totals go to the same child row that high_val_up just changed.
            Eme_chi_edu_tblTableAdapter.all_val_up(edu_all_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, datatable5_2(0).emergency_pat_no, datatable5_2(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(edu_upall_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, datatable5_2(0).emergency_pat_no, datatable5_2(0).child_edu_no)

            '５項養育費
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            ' The two controls are assigned to cals first so they are set when
            ' subinc_chi_edu_all_cal runs; it runs last so it follows the totals saved above.
            cals.subinc_chi_edu_all_cal(Me)

        End If
    End Sub

    ''' <summary>
    ''' Same steps as the val2 handler, on eme_chi_edu_tbl4_3, the _label3 controls and a third
    ''' GetData argument of 3.
    ''' </summary>
    Private Sub subinc_chi_edu_high_school_val3_Validated(sender As Object, e As EventArgs) Handles subinc_chi_edu_high_school_val3.Validated
        Eme_chi_edu_tbl4_3BindingSource.EndEdit()
        ' Saving first makes the GetData calls below see the value just typed into the val3 box.
        TableAdapterManager.UpdateAll(MoneyDataSet)
        Dim high_total As Double
        Double.TryParse(subinc_chi_edu_high_school_val3.Text, high_total)

        Dim datatable5_2 As moneyDataSet.eme_chi_edu_tbl4_3DataTable = Eme_chi_edu_tbl4_3TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim fam_pat_tbl As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' The base date is split here for the age calculation used only by the earlier-stage
        ' statuses.
        Dim temp() As String = Split(fam_pat_tbl(0).base_date, "/")

        Dim increase_budget_pay_tbl As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim up_per As Decimal = increase_budget_pay_tbl(0).education_up_per

        Dim fam_stru_tbl As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, datatable5_2(0).child_edu_fs_no)

        Dim school_up_val As Double
        Dim sh_next_school_year_up_val As Double
        Dim next_year_mon As Double

        Dim six_edumst_mno As String = "高校" & datatable5_2(0).high_school_mno
        Dim six_edumst_tbl As moneyDataSet.edu_mstDataTable = Edu_mstTableAdapter.GetData(six_edumst_mno)
        ' No matching master row skips everything below, including the totals and the cals call.
        If six_edumst_tbl.Rows.Count > 0 Then
            If datatable5_2(0).sch_status_mno = "高校" Then
                If datatable5_2(0).sch_status_grade <> 1 Then
                    ' Even split over remaining years, rounded up: school_age 3 and grade 3 divide
                    ' the whole total by 1.
                    school_up_val = Math.Ceiling((high_total / (six_edumst_tbl(0).school_age - CDec(datatable5_2(0).sch_status_grade) + 1)))
                    sh_next_school_year_up_val = school_up_val
                Else
                    next_year_mon = six_edumst_tbl(0).first_year_money + (six_edumst_tbl(0).next_year_money * (six_edumst_tbl(0).school_age - 1))
                    school_up_val = Math.Ceiling(((high_total * CDbl(six_edumst_tbl(0).first_year_money)) / next_year_mon))
                    sh_next_school_year_up_val = Math.Ceiling(((high_total * CDbl(six_edumst_tbl(0).next_year_money)) / next_year_mon))
                End If
            ElseIf datatable5_2(0).sch_status_mno = "大学" Then
                school_up_val = 0
                sh_next_school_year_up_val = school_up_val
            Else
                ' Proportional split by first_year_money and next_year_money, as for grade 1 under
                ' "高校".
                next_year_mon = six_edumst_tbl(0).first_year_money + (six_edumst_tbl(0).next_year_money * (six_edumst_tbl(0).school_age - 1))
                school_up_val = Math.Ceiling(((high_total * CDbl(six_edumst_tbl(0).first_year_money)) / next_year_mon))
                sh_next_school_year_up_val = Math.Ceiling(((high_total * CDbl(six_edumst_tbl(0).next_year_money)) / next_year_mon))
            End If


            Dim k As Double = 0


            Dim two_thr_mon5 As Double
            Dim two_sec_mon5 As Double
            Dim two_fir_mon5 As Double
            Dim thr_thr_mon5 As Double
            Dim three_up5 As Double
            Dim two_up5 As Double

            ' Grade blocks are independent Ifs; at most one matches, and the status block below
            ' may overwrite it.
            If datatable5_2(0).sch_status_grade = 3 Then
                two_thr_mon5 = 0
                three_up5 = 0
                two_sec_mon5 = 0
                two_up5 = 0
                k = k
                two_fir_mon5 = sh_next_school_year_up_val
                thr_thr_mon5 = (1 + (up_per / 100)) ^ k * sh_next_school_year_up_val
            End If
            If datatable5_2(0).sch_status_grade = 2 Then
                two_thr_mon5 = 0
                three_up5 = 0
                k = k
                two_sec_mon5 = sh_next_school_year_up_val
                two_up5 = (1 + (up_per / 100)) ^ k * sh_next_school_year_up_val
                k += 1
                two_fir_mon5 = sh_next_school_year_up_val
                thr_thr_mon5 = (1 + (up_per / 100)) ^ k * sh_next_school_year_up_val
            End If
            If datatable5_2(0).sch_status_grade = 1 Then
                k = k
                two_thr_mon5 = school_up_val
                three_up5 = (1 + (up_per / 100)) ^ k * school_up_val
                k += 1
                two_sec_mon5 = sh_next_school_year_up_val
                two_up5 = (1 + (up_per / 100)) ^ k * sh_next_school_year_up_val
                k += 1
                two_fir_mon5 = sh_next_school_year_up_val
                thr_thr_mon5 = (1 + (up_per / 100)) ^ k * sh_next_school_year_up_val
            End If
            ' Overrides the grade results with an offset taken from the child's age, as in the
            ' first handler.
            If datatable5_2(0).sch_status_mno = "" Or datatable5_2(0).sch_status_mno = "幼稚園" Or datatable5_2(0).sch_status_mno = "小学校" Or datatable5_2(0).sch_status_mno = "中学校" Then
                Dim temp_date_count As Double
                If Not fam_stru_tbl(0).Isfam_birthdayNull Then
                    Dim fam_birth As String = fam_stru_tbl(0).fam_birthday
                    Dim temp_fam_birth() As String = Split(fam_birth, "/")
                    temp_date_count = CDbl(temp(0)) - CDbl(temp_fam_birth(0))
                    If (CDbl(temp_fam_birth(1)) = 4 And CDbl(temp_fam_birth(2)) = 1) Or CDbl(temp_fam_birth(1)) < 4 Then
                        temp_date_count += 1
                    End If
                End If
                If (CDbl(temp(1)) = 4 And CDbl(temp(2)) = 1) Or CDbl(temp(1)) < 4 Then
                    temp_date_count -= 1
                End If
                ' k begins at 16 minus the adjusted age count and rises by one for each following
                ' slot.
                Dim temp_k As Integer = 16 - temp_date_count
                k = temp_k
                two_thr_mon5 = school_up_val
                three_up5 = (1 + (up_per / 100)) ^ k * school_up_val
                k += 1
                two_sec_mon5 = sh_next_school_year_up_val
                two_up5 = (1 + (up_per / 100)) ^ k * sh_next_school_year_up_val
                k += 1
                two_fir_mon5 = sh_next_school_year_up_val
                thr_thr_mon5 = (1 + (up_per / 100)) ^ k * sh_next_school_year_up_val
            End If

            ' Writes the six amounts onto the row keyed by this table's emergency_pat_no and
            ' child_edu_no.
            Eme_chi_edu_tblTableAdapter.high_val_up(two_thr_mon5, two_sec_mon5, two_fir_mon5, three_up5, two_up5, thr_thr_mon5, plan_sel_family_no.Text, sel_fami_pat_no.Text, datatable5_2(0).emergency_pat_no, datatable5_2(0).child_edu_no)
            ' Re-read with 3 instead of 2 as the third argument, after the save so the new amounts
            ' are included.
            Dim datatable5_9 As moneyDataSet.eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 3, 4)
            Dim edu_all_val As Double
            Dim edu_upall_val As Double
            If datatable5_9.Rows.Count > 0 Then
                For i As Integer = 0 To datatable5_9.Rows.Count - 1
                    edu_all_val = datatable5_9(i).kind_school_val + datatable5_9(i).ele_school_val + datatable5_9(i).mid_school_val + datatable5_9(i).high_school_val + datatable5_9(i).univ_school_val
                    ' Rounded to whole units with halves away from zero before it is shown and
                    ' stored.
                    edu_upall_val = Math.Round(datatable5_9(i).kind1_upval + datatable5_9(i).kind2_upval + datatable5_9(i).kind3_upval + datatable5_9(i).kind4_upval + datatable5_9(i).kind5_upval + datatable5_9(i).kind6_upval + datatable5_9(i).ele1_upval + datatable5_9(i).ele2_upval + datatable5_9(i).ele3_upval + datatable5_9(i).ele4_upval + datatable5_9(i).ele5_upval + datatable5_9(i).ele6_upval + datatable5_9(i).mid1_upval + datatable5_9(i).mid2_upval + datatable5_9(i).mid3_upval + datatable5_9(i).high1_upval + datatable5_9(i).high2_upval + datatable5_9(i).high3_upval + datatable5_9(i).uni1_upval + datatable5_9(i).uni2_upval + datatable5_9(i).uni3_upval + datatable5_9(i).uni4_upval + datatable5_9(i).uni5_upval + datatable5_9(i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' The totals are shown on the _label3 controls.
            subinc_chi_edu_all_val_label3.Text = edu_all_val
            subinc_chi_edu_all_upval_label3.Text = edu_upall_val
            Eme_chi_edu_tblTableAdapter.all_val_up(edu_all_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, datatable5_2(0).emergency_pat_no, datatable5_2(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(edu_upall_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, datatable5_2(0).emergency_pat_no, datatable5_2(0).child_edu_no)
            '５項養育費
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            ' Called last so it follows both totals saved above.
            cals.subinc_chi_edu_all_cal(Me)

        End If

    End Sub

End Class
